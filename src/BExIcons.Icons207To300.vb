Partial Public Class BExIcons


   '-----------------------------------------------------------------------
   '  OTHER ICONS
   '-----------------------------------------------------------------------

   '-----------------------------------------------------------------------
   ' Not in line-design
   '-----------------------------------------------------------------------

   Public Shared ReadOnly Property ICON_WORKFLOW_INDEFINITE_STEP() As Integer
      Get
         ' The backing field is both the cache and the not-loaded marker. The loader is called
         ' only while the field holds exactly -1. The test is for -1 alone, so 0 or any other
         ' value already in the field is returned as an index without loading anything.
         If smICON_WORKFLOW_INDEFINITE_STEP = -1 Then
            ' The loader result is stored unchanged. If it comes back as -1, the field stays at
            ' the marker and the next read calls the loader again instead of caching that value.
            smICON_WORKFLOW_INDEFINITE_STEP = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(207, _
            "ICON_WORKFLOW_INDEFINITE_STEP")
         End If
         ' From the second read on, this is a plain field read with no call out, which is what
         ' makes repeated requests cheap.
         Return smICON_WORKFLOW_INDEFINITE_STEP
      End Get
   End Property

   ''' <summary>
   ''' Every cached property names one field three times: in the test, in the assignment and in the
   ''' return. When an entry is copied, all three must be renamed together, along with the number
   ''' and the name string. A missed assignment leaves the test field at -1, so the loader runs on
   ''' every read. A missed return hands back another icon's index.
   ''' </summary>
   Public Shared ReadOnly Property ICON_WORKFLOW_UNTIL() As Integer
      Get
         ' First-read trace: the field holds -1, so the loader gets 208 and "ICON_WORKFLOW_UNTIL".
         ' Its result is written into the field, and the Return below hands that stored value to
         ' the caller.
         If smICON_WORKFLOW_UNTIL = -1 Then
            ' As in every entry here, the name string spells the property name exactly and travels
            ' with the number. Change the two as a pair.
            smICON_WORKFLOW_UNTIL = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(208, _
            "ICON_WORKFLOW_UNTIL")
         End If
         ' The value returned is read from the field after the assignment, not taken straight from
         ' the call. Either way through the If, the caller gets exactly what the field now holds.
         Return smICON_WORKFLOW_UNTIL
      End Get
   End Property

   ''' <summary>
   ''' The numbers follow file order, one per property. For example, ICON_WORKFLOW_UNTIL passes 208,
   ''' one more than the 207 above it, and this one passes 209. From 207 to 300 there are 94
   ''' numbers. Two of them, 210 and 226, are left to the aliases, which leaves 92 cached
   ''' properties. No number is passed twice.
   ''' </summary>
   Public Shared ReadOnly Property ICON_WORKFLOW_WAIT_FOR_EVENTS() As Integer
      Get
         ' ICON_WORKFLOW_WAIT_FOR_EVENTS closes the run of three cached workflow entries at 207,
         ' 208 and 209. The next cached number, 211, belongs to ICON_INTERMEDIATE_SUM.
         If smICON_WORKFLOW_WAIT_FOR_EVENTS = -1 Then
            ' This assignment is the only statement in the file that writes
            ' smICON_WORKFLOW_WAIT_FOR_EVENTS. Once it stores a value other than -1, nothing here
            ' resets it, and the loader is not asked again.
            smICON_WORKFLOW_WAIT_FOR_EVENTS = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(209, _
            "ICON_WORKFLOW_WAIT_FOR_EVENTS")
         End If
         Return smICON_WORKFLOW_WAIT_FOR_EVENTS
      End Get
   End Property

   ''' <summary>
   ''' The getter holds no test and no loader call, so ICON_WORKFLOW_WHILE never passes a number of
   ''' its own. Whatever loading takes place happens inside WAD_NEW_DP when this getter reads it.
   ''' </summary>
   Public Shared ReadOnly Property ICON_WORKFLOW_WHILE() As Integer
      Get
         ' This alias has no backing field. Every read returns whatever WAD_NEW_DP yields, so the
         ' two names always give the same image-list index, and a change to WAD_NEW_DP shows up
         ' here too. The loader numbers jump from 209 to 211 around it, and no property in this
         ' file passes 210.
         Return WAD_NEW_DP
      End Get
   End Property

   '-----------------------------------------------------------------------
   ' In line-design
   '-----------------------------------------------------------------------

   Public Shared ReadOnly Property ICON_INTERMEDIATE_SUM() As Integer
      Get
         ' This group runs from 211 through 225 without gaps, one number per property in file
         ' order.
         If smICON_INTERMEDIATE_SUM = -1 Then
            ' Worked case: on a first read the loader is called with 211 and
            ' "ICON_INTERMEDIATE_SUM". If it returns 5, the field holds 5 afterwards, and every
            ' later read returns 5 without calling out.
            smICON_INTERMEDIATE_SUM = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(211, _
            "ICON_INTERMEDIATE_SUM")
         End If
         Return smICON_INTERMEDIATE_SUM
      End Get
   End Property

   ''' <summary>
   ''' ICON_EMPLOYEE passes 212. It is the second of the fifteen line-design entries, which run from
   ''' 211 to 225.
   ''' </summary>
   Public Shared ReadOnly Property ICON_EMPLOYEE() As Integer
      Get
         ' Reading ICON_EMPLOYEE touches only smICON_EMPLOYEE. It loads nothing for its neighbours
         ' at 211 or 213, so each icon in the group is loaded on its own first read and never as a
         ' side effect of another.
         If smICON_EMPLOYEE = -1 Then
            ' The property and its field are Shared, so this one cached value serves every caller
            ' in the application domain. Once one caller has filled it, the next caller skips the
            ' loader as well.
            smICON_EMPLOYEE = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(212, _
            "ICON_EMPLOYEE")
         End If
         Return smICON_EMPLOYEE
      End Get
   End Property

   ''' <summary>
   ''' ICON_TIME_ZONE passes 213, the third of the fifteen line-design numbers.
   ''' </summary>
   Public Shared ReadOnly Property ICON_TIME_ZONE() As Integer
      Get
         ' The test compares against -1 only. If the loader stored 0 here on an earlier read, 0
         ' counts as a cached index and is returned as is.
         If smICON_TIME_ZONE = -1 Then
            smICON_TIME_ZONE = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(213, _
            "ICON_TIME_ZONE")
         End If
         Return smICON_TIME_ZONE
      End Get
   End Property

   ''' <summary>
   ''' ICON_RELEASE passes 214. Its getter has the same three steps as every cached entry: test the
   ''' field for -1, store the loader result, return the field.
   ''' </summary>
   Public Shared ReadOnly Property ICON_RELEASE() As Integer
      Get
         If smICON_RELEASE = -1 Then
            ' If the loader throws, this assignment never completes and the field keeps -1. The
            ' exception goes to the caller, and the next read of ICON_RELEASE calls the loader
            ' again.
            smICON_RELEASE = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(214, _
            "ICON_RELEASE")
         End If
         Return smICON_RELEASE
      End Get
   End Property

   ''' <summary>
   ''' ICON_QUALIFY passes 215, the fifth of the fifteen line-design numbers.
   ''' </summary>
   Public Shared ReadOnly Property ICON_QUALIFY() As Integer
      Get
         If smICON_QUALIFY = -1 Then
            smICON_QUALIFY = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(215, _
            "ICON_QUALIFY")
         End If
         Return smICON_QUALIFY
      End Get
   End Property

   ''' <summary>
   ''' ICON_ISO_CODE passes 216. Its name string keeps the underscore between ISO and CODE exactly
   ''' as the property name does, and the two must stay identical.
   ''' </summary>
   Public Shared ReadOnly Property ICON_ISO_CODE() As Integer
      Get
         If smICON_ISO_CODE = -1 Then
            smICON_ISO_CODE = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(216, _
            "ICON_ISO_CODE")
         End If
         Return smICON_ISO_CODE
      End Get
   End Property

   ''' <summary>
   ''' ICON_MODIFY passes 217, between ICON_ISO_CODE at 216 and ICON_GET_AREA at 218.
   ''' </summary>
   Public Shared ReadOnly Property ICON_MODIFY() As Integer
      Get
         If smICON_MODIFY = -1 Then
            smICON_MODIFY = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(217, _
            "ICON_MODIFY")
         End If
         Return smICON_MODIFY
      End Get
   End Property

   ''' <summary>
   ''' ICON_GET_AREA passes 218, the eighth of the fifteen line-design numbers, with seven entries
   ''' on either side of it.
   ''' </summary>
   Public Shared ReadOnly Property ICON_GET_AREA() As Integer
      Get
         If smICON_GET_AREA = -1 Then
            smICON_GET_AREA = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(218, _
            "ICON_GET_AREA")
         End If
         Return smICON_GET_AREA
      End Get
   End Property

   Public Shared ReadOnly Property ICON_INTERFACE() As Integer
      Get
         ' ICON_INTERFACE passes 219. ICON_OO_INTERFACE passes 265 and ICON_OO_INTERFACE_IC passes
         ' 277. The three names are close, but each loads its own slot and returns its own index.
         If smICON_INTERFACE = -1 Then
            smICON_INTERFACE = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(219, _
            "ICON_INTERFACE")
         End If
         ' As everywhere, a value other than -1 in the field is returned without checking the
         ' image list again.
         Return smICON_INTERFACE
      End Get
   End Property

   Public Shared ReadOnly Property ICON_ROUTING_OPERATION() As Integer
      Get
         If smICON_ROUTING_OPERATION = -1 Then
            smICON_ROUTING_OPERATION = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(220, _
            "ICON_ROUTING_OPERATION")
         End If
         Return smICON_ROUTING_OPERATION
      End Get
   End Property

   ''' <summary>
   ''' ICON_ROUTING_REF_OPERATION passes 221, one above ICON_ROUTING_OPERATION. The longer name is a
   ''' separate icon with its own field, not a variant served from the same cache.
   ''' </summary>
   Public Shared ReadOnly Property ICON_ROUTING_REF_OPERATION() As Integer
      Get
         If smICON_ROUTING_REF_OPERATION = -1 Then
            smICON_ROUTING_REF_OPERATION = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(221, _
            "ICON_ROUTING_REF_OPERATION")
         End If
         Return smICON_ROUTING_REF_OPERATION
      End Get
   End Property

   ''' <summary>
   ''' ICON_ROUTING_TASK passes 222, the third of the routing four.
   ''' </summary>
   Public Shared ReadOnly Property ICON_ROUTING_TASK() As Integer
      Get
         If smICON_ROUTING_TASK = -1 Then
            smICON_ROUTING_TASK = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(222, _
            "ICON_ROUTING_TASK")
         End If
         Return smICON_ROUTING_TASK
      End Get
   End Property

   ''' <summary>
   ''' ICON_ROUTING_TODO passes 223, the last of the routing four. Only the two expand and collapse
   ''' entries follow it in the line-design group.
   ''' </summary>
   Public Shared ReadOnly Property ICON_ROUTING_TODO() As Integer
      Get
         If smICON_ROUTING_TODO = -1 Then
            smICON_ROUTING_TODO = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(223, _
            "ICON_ROUTING_TODO")
         End If
         Return smICON_ROUTING_TODO
      End Get
   End Property

   ''' <summary>
   ''' ICON_EXPAND_ALL and ICON_COLLAPSE_ALL pass 224 and 225 and cache independently. Reading one
   ''' leaves the other's field untouched, so the other still pays for its own first load.
   ''' </summary>
   Public Shared ReadOnly Property ICON_EXPAND_ALL() As Integer
      Get
         If smICON_EXPAND_ALL = -1 Then
            smICON_EXPAND_ALL = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(224, _
            "ICON_EXPAND_ALL")
         End If
         Return smICON_EXPAND_ALL
      End Get
   End Property

   Public Shared ReadOnly Property ICON_COLLAPSE_ALL() As Integer
      Get
         If smICON_COLLAPSE_ALL = -1 Then
            smICON_COLLAPSE_ALL = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(225, _
            "ICON_COLLAPSE_ALL")
         End If
         ' ICON_COLLAPSE_ALL passes 225, the last number in the line-design group. The alias
         ' ICON_SYSTEM_SAP_MENU comes next, before numbering picks up again at 227.
         Return smICON_COLLAPSE_ALL
      End Get
   End Property


   '-----------------------------------------------------------------------
   ' ICONS NOT IN DESIGN GUIDELINES
   '-----------------------------------------------------------------------


   Public Shared ReadOnly Property ICON_SYSTEM_SAP_MENU() As Integer
      Get
         ' This is an alias of ICON_HTM, read afresh on every call with no cache field of its own,
         ' so it always matches that icon. The loader numbers jump from 225 to 227 around it, and
         ' no property in this file passes 226.
         Return ICON_HTM
      End Get
   End Property

   ''' <summary>
   ''' ICON_SYSTEM_COMP_MENU takes 227, the first cached number after the gap at 226 that the alias
   ''' above leaves open.
   ''' </summary>
   Public Shared ReadOnly Property ICON_SYSTEM_COMP_MENU() As Integer
      Get
         ' The system menu entries pass 227 to 229, and this group continues straight on from 230
         ' to 254.
         If smICON_SYSTEM_COMP_MENU = -1 Then
            smICON_SYSTEM_COMP_MENU = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(227, _
            "ICON_SYSTEM_COMP_MENU")
         End If
         Return smICON_SYSTEM_COMP_MENU
      End Get
   End Property

   ''' <summary>
   ''' ICON_SYSTEM_USER_MENU passes 228, between the component menu at 227 and the favourites entry
   ''' at 229.
   ''' </summary>
   Public Shared ReadOnly Property ICON_SYSTEM_USER_MENU() As Integer
      Get
         If smICON_SYSTEM_USER_MENU = -1 Then
            smICON_SYSTEM_USER_MENU = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(228, _
            "ICON_SYSTEM_USER_MENU")
         End If
         Return smICON_SYSTEM_USER_MENU
      End Get
   End Property

   ''' <summary>
   ''' ICON_SYSTEM_FAVORITES passes 229 and closes the system menu group. The next section opens at
   ''' 230.
   ''' </summary>
   Public Shared ReadOnly Property ICON_SYSTEM_FAVORITES() As Integer
      Get
         If smICON_SYSTEM_FAVORITES = -1 Then
            smICON_SYSTEM_FAVORITES = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(229, _
            "ICON_SYSTEM_FAVORITES")
         End If
         Return smICON_SYSTEM_FAVORITES
      End Get
   End Property

   '-------NEW BI MAX INTEGRATION-----
   Public Shared ReadOnly Property ICON_BIW_INFO_SOURCE() As Integer
      Get
         ' ICON_BIW_INFO_SOURCE takes 230, the first number after the three system menu entries
         ' above.
         If smICON_BIW_INFO_SOURCE = -1 Then
            ' First-read trace: the field is -1, so the loader receives 230 and
            ' "ICON_BIW_INFO_SOURCE". The returned index is stored and then returned, and later
            ' reads go straight to the Return.
            smICON_BIW_INFO_SOURCE = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(230, _
            "ICON_BIW_INFO_SOURCE")
         End If
         Return smICON_BIW_INFO_SOURCE
      End Get
   End Property

   ''' <summary>
   ''' ICON_BIW_APPLICATION passes 231, the second entry of a BIW run that continues without a gap
   ''' to ICON_BIW_REPORT_VIEW at 246.
   ''' </summary>
   Public Shared ReadOnly Property ICON_BIW_APPLICATION() As Integer
      Get
         If smICON_BIW_APPLICATION = -1 Then
            smICON_BIW_APPLICATION = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(231, _
            "ICON_BIW_APPLICATION")
         End If
         Return smICON_BIW_APPLICATION
      End Get
   End Property

   ''' <summary>
   ''' ICON_BIW_INFO_AREA passes 232, between the application entry at 231 and the info cube at 233.
   ''' </summary>
   Public Shared ReadOnly Property ICON_BIW_INFO_AREA() As Integer
      Get
         If smICON_BIW_INFO_AREA = -1 Then
            smICON_BIW_INFO_AREA = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(232, _
            "ICON_BIW_INFO_AREA")
         End If
         Return smICON_BIW_INFO_AREA
      End Get
   End Property

   ''' <summary>
   ''' ICON_BIW_INFO_CUBE passes 233. ICON_BIW_RULES_INA follows at 234, ahead of the source-system
   ''' entries.
   ''' </summary>
   Public Shared ReadOnly Property ICON_BIW_INFO_CUBE() As Integer
      Get
         If smICON_BIW_INFO_CUBE = -1 Then
            smICON_BIW_INFO_CUBE = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(233, _
            "ICON_BIW_INFO_CUBE")
         End If
         Return smICON_BIW_INFO_CUBE
      End Get
   End Property

   Public Shared ReadOnly Property ICON_BIW_RULES_INA() As Integer
      Get
         If smICON_BIW_RULES_INA = -1 Then
            ' This property takes 234, while ICON_BIW_RULES_ACT takes 288 much further down.
            ' Unlike the other _ACT and _INA pairs, these two are not adjacent.
            smICON_BIW_RULES_INA = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(234, _
            "ICON_BIW_RULES_INA")
         End If
         Return smICON_BIW_RULES_INA
      End Get
   End Property

   ''' <summary>
   ''' The four source-system entries pass 235 to 238 in the order GEN, R3, EXT, FILE. Each name
   ''' string matches its property name character for character.
   ''' </summary>
   Public Shared ReadOnly Property ICON_BIW_SOURCE_SYS_GEN() As Integer
      Get
         If smICON_BIW_SOURCE_SYS_GEN = -1 Then
            smICON_BIW_SOURCE_SYS_GEN = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(235, _
            "ICON_BIW_SOURCE_SYS_GEN")
         End If
         Return smICON_BIW_SOURCE_SYS_GEN
      End Get
   End Property

   ''' <summary>
   ''' ICON_BIW_SOURCE_SYS_R3 passes 236, the second of the four source-system entries.
   ''' </summary>
   Public Shared ReadOnly Property ICON_BIW_SOURCE_SYS_R3() As Integer
      Get
         If smICON_BIW_SOURCE_SYS_R3 = -1 Then
            smICON_BIW_SOURCE_SYS_R3 = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(236, _
            "ICON_BIW_SOURCE_SYS_R3")
         End If
         Return smICON_BIW_SOURCE_SYS_R3
      End Get
   End Property

   ''' <summary>
   ''' ICON_BIW_SOURCE_SYS_EXT passes 237, the third of the four source-system entries.
   ''' </summary>
   Public Shared ReadOnly Property ICON_BIW_SOURCE_SYS_EXT() As Integer
      Get
         If smICON_BIW_SOURCE_SYS_EXT = -1 Then
            smICON_BIW_SOURCE_SYS_EXT = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(237, _
            "ICON_BIW_SOURCE_SYS_EXT")
         End If
         Return smICON_BIW_SOURCE_SYS_EXT
      End Get
   End Property

   ''' <summary>
   ''' ICON_BIW_SOURCE_SYS_FILE passes 238, the last source-system entry before
   ''' ICON_BIW_INFO_CATALOG at 239.
   ''' </summary>
   Public Shared ReadOnly Property ICON_BIW_SOURCE_SYS_FILE() As Integer
      Get
         If smICON_BIW_SOURCE_SYS_FILE = -1 Then
            smICON_BIW_SOURCE_SYS_FILE = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(238, _
            "ICON_BIW_SOURCE_SYS_FILE")
         End If
         Return smICON_BIW_SOURCE_SYS_FILE
      End Get
   End Property

   Public Shared ReadOnly Property ICON_BIW_INFO_CATALOG() As Integer
      Get
         ' ICON_BIW_INFO_CATALOG passes 239, while ICON_BIW_INFO_OBJECT_CATALOGUE passes 296.
         ' Despite the similar names they are separate entries with separate fields.
         If smICON_BIW_INFO_CATALOG = -1 Then
            smICON_BIW_INFO_CATALOG = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(239, _
            "ICON_BIW_INFO_CATALOG")
         End If
         Return smICON_BIW_INFO_CATALOG
      End Get
   End Property

   Public Shared ReadOnly Property ICON_BIW_INFO_OBJECT() As Integer
      Get
         ' ICON_BIW_INFO_OBJECT passes 240, and the two units variants further down pass 293 and
         ' 294. They do not share a field or an index with this one.
         If smICON_BIW_INFO_OBJECT = -1 Then
            smICON_BIW_INFO_OBJECT = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(240, _
            "ICON_BIW_INFO_OBJECT")
         End If
         Return smICON_BIW_INFO_OBJECT
      End Get
   End Property

   ''' <summary>
   ''' ICON_BIW_MONITOR passes 241, directly after ICON_BIW_INFO_OBJECT at 240.
   ''' </summary>
   Public Shared ReadOnly Property ICON_BIW_MONITOR() As Integer
      Get
         If smICON_BIW_MONITOR = -1 Then
            smICON_BIW_MONITOR = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(241, _
            "ICON_BIW_MONITOR")
         End If
         Return smICON_BIW_MONITOR
      End Get
   End Property

   ''' <summary>
   ''' ICON_BIW_SCHEDULER passes 242.
   ''' </summary>
   Public Shared ReadOnly Property ICON_BIW_SCHEDULER() As Integer
      Get
         If smICON_BIW_SCHEDULER = -1 Then
            smICON_BIW_SCHEDULER = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(242, _
            "ICON_BIW_SCHEDULER")
         End If
         Return smICON_BIW_SCHEDULER
      End Get
   End Property

   ''' <summary>
   ''' ICON_BIW_FORMULA passes 243, between the scheduler at 242 and the reference structure at 244.
   ''' </summary>
   Public Shared ReadOnly Property ICON_BIW_FORMULA() As Integer
      Get
         If smICON_BIW_FORMULA = -1 Then
            smICON_BIW_FORMULA = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(243, _
            "ICON_BIW_FORMULA")
         End If
         Return smICON_BIW_FORMULA
      End Get
   End Property

   ''' <summary>
   ''' ICON_BIW_REF_STRUCTURE passes 244.
   ''' </summary>
   Public Shared ReadOnly Property ICON_BIW_REF_STRUCTURE() As Integer
      Get
         If smICON_BIW_REF_STRUCTURE = -1 Then
            smICON_BIW_REF_STRUCTURE = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(244, _
            "ICON_BIW_REF_STRUCTURE")
         End If
         Return smICON_BIW_REF_STRUCTURE
      End Get
   End Property

   ''' <summary>
   ''' ICON_BIW_REPORT and ICON_BIW_REPORT_VIEW pass 245 and 246. The view entry has its own field
   ''' and takes nothing from the report entry's cached value.
   ''' </summary>
   Public Shared ReadOnly Property ICON_BIW_REPORT() As Integer
      Get
         If smICON_BIW_REPORT = -1 Then
            smICON_BIW_REPORT = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(245, _
            "ICON_BIW_REPORT")
         End If
         Return smICON_BIW_REPORT
      End Get
   End Property

   ''' <summary>
   ''' ICON_BIW_REPORT_VIEW passes 246, the last number of the BIW run that began at 230. That run
   ''' holds seventeen entries in all.
   ''' </summary>
   Public Shared ReadOnly Property ICON_BIW_REPORT_VIEW() As Integer
      Get
         If smICON_BIW_REPORT_VIEW = -1 Then
            smICON_BIW_REPORT_VIEW = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(246, _
            "ICON_BIW_REPORT_VIEW")
         End If
         Return smICON_BIW_REPORT_VIEW
      End Get
   End Property

   Public Shared ReadOnly Property ICON_MASTER_DATA_ACT() As Integer
      Get
         ' From here the _ACT and _INA entries come in adjacent pairs with _ACT on the lower
         ' number: 247/248, 249/250, 251/252 and 253/254.
         If smICON_MASTER_DATA_ACT = -1 Then
            smICON_MASTER_DATA_ACT = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(247, _
            "ICON_MASTER_DATA_ACT")
         End If
         Return smICON_MASTER_DATA_ACT
      End Get
   End Property

   ''' <summary>
   ''' ICON_MASTER_DATA_INA passes 248, the higher number of its pair. The active and inactive
   ''' states are separate icons with separate fields, so caching one leaves the other at -1 until
   ''' it is read.
   ''' </summary>
   Public Shared ReadOnly Property ICON_MASTER_DATA_INA() As Integer
      Get
         If smICON_MASTER_DATA_INA = -1 Then
            smICON_MASTER_DATA_INA = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(248, _
            "ICON_MASTER_DATA_INA")
         End If
         Return smICON_MASTER_DATA_INA
      End Get
   End Property

   ''' <summary>
   ''' ICON_TEXT_ACT passes 249 and opens the second pair.
   ''' </summary>
   Public Shared ReadOnly Property ICON_TEXT_ACT() As Integer
      Get
         If smICON_TEXT_ACT = -1 Then
            smICON_TEXT_ACT = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(249, _
            "ICON_TEXT_ACT")
         End If
         Return smICON_TEXT_ACT
      End Get
   End Property

   ''' <summary>
   ''' ICON_TEXT_INA passes 250, completing the pair that starts at 249.
   ''' </summary>
   Public Shared ReadOnly Property ICON_TEXT_INA() As Integer
      Get
         If smICON_TEXT_INA = -1 Then
            smICON_TEXT_INA = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(250, _
            "ICON_TEXT_INA")
         End If
         Return smICON_TEXT_INA
      End Get
   End Property

   ''' <summary>
   ''' ICON_HIERARCHY_ACT passes 251 and opens the third pair.
   ''' </summary>
   Public Shared ReadOnly Property ICON_HIERARCHY_ACT() As Integer
      Get
         If smICON_HIERARCHY_ACT = -1 Then
            smICON_HIERARCHY_ACT = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(251, _
            "ICON_HIERARCHY_ACT")
         End If
         Return smICON_HIERARCHY_ACT
      End Get
   End Property

   ''' <summary>
   ''' ICON_HIERARCHY_INA passes 252.
   ''' </summary>
   Public Shared ReadOnly Property ICON_HIERARCHY_INA() As Integer
      Get
         If smICON_HIERARCHY_INA = -1 Then
            smICON_HIERARCHY_INA = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(252, _
            "ICON_HIERARCHY_INA")
         End If
         Return smICON_HIERARCHY_INA
      End Get
   End Property

   ''' <summary>
   ''' ICON_MOVING_DATA_ACT passes 253 and opens the fourth and last pair of this section.
   ''' </summary>
   Public Shared ReadOnly Property ICON_MOVING_DATA_ACT() As Integer
      Get
         If smICON_MOVING_DATA_ACT = -1 Then
            smICON_MOVING_DATA_ACT = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(253, _
            "ICON_MOVING_DATA_ACT")
         End If
         Return smICON_MOVING_DATA_ACT
      End Get
   End Property

   ''' <summary>
   ''' ICON_MOVING_DATA_INA passes 254, closing both the pairs and the section that began at 230.
   ''' </summary>
   Public Shared ReadOnly Property ICON_MOVING_DATA_INA() As Integer
      Get
         If smICON_MOVING_DATA_INA = -1 Then
            smICON_MOVING_DATA_INA = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(254, _
            "ICON_MOVING_DATA_INA")
         End If
         Return smICON_MOVING_DATA_INA
      End Get
   End Property
   '--------ICONS NOT IN DESIGN GUIDELINES II -------
   Public Shared ReadOnly Property ICON_DEBUGGER_STEP_INTO() As Integer
      Get
         ' The four debugger entries continue the sequence at 255 to 258.
         If smICON_DEBUGGER_STEP_INTO = -1 Then
            ' First-read trace: the loader receives 255 and "ICON_DEBUGGER_STEP_INTO", and the
            ' field keeps the result. Reading STEP_OVER afterwards still starts from its own field
            ' and makes its own call with 256.
            smICON_DEBUGGER_STEP_INTO = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(255, _
            "ICON_DEBUGGER_STEP_INTO")
         End If
         Return smICON_DEBUGGER_STEP_INTO
      End Get
   End Property

   ''' <summary>
   ''' ICON_DEBUGGER_STEP_OVER passes 256.
   ''' </summary>
   Public Shared ReadOnly Property ICON_DEBUGGER_STEP_OVER() As Integer
      Get
         If smICON_DEBUGGER_STEP_OVER = -1 Then
            smICON_DEBUGGER_STEP_OVER = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(256, _
            "ICON_DEBUGGER_STEP_OVER")
         End If
         Return smICON_DEBUGGER_STEP_OVER
      End Get
   End Property

   ''' <summary>
   ''' ICON_DEBUGGER_STEP_OUT passes 257, the third of the four debugger entries.
   ''' </summary>
   Public Shared ReadOnly Property ICON_DEBUGGER_STEP_OUT() As Integer
      Get
         If smICON_DEBUGGER_STEP_OUT = -1 Then
            smICON_DEBUGGER_STEP_OUT = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(257, _
            "ICON_DEBUGGER_STEP_OUT")
         End If
         Return smICON_DEBUGGER_STEP_OUT
      End Get
   End Property

   ''' <summary>
   ''' ICON_DEBUGGER_CONTINUE passes 258 and closes the debugger group. The next number, 259, goes
   ''' to ICON_PARAMETER.
   ''' </summary>
   Public Shared ReadOnly Property ICON_DEBUGGER_CONTINUE() As Integer
      Get
         If smICON_DEBUGGER_CONTINUE = -1 Then
            smICON_DEBUGGER_CONTINUE = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(258, _
            "ICON_DEBUGGER_CONTINUE")
         End If
         Return smICON_DEBUGGER_CONTINUE
      End Get
   End Property

   ' --------------------------- NEW QUERY DESIGNER ------------------------------
   '----not in line design
   Public Shared ReadOnly Property ICON_PARAMETER() As Integer
      Get
         ' From here down to ICON_SELECTION the numbers run from 259 to 285 without gaps, across
         ' the parameter, OO and WS entries alike.
         If smICON_PARAMETER = -1 Then
            ' ICON_PARAMETER passes 259, the first of five parameter entries: the plain one, then
            ' IMPORT, EXPORT, CHANGING and RESULT at 260 to 263.
            smICON_PARAMETER = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(259, _
            "ICON_PARAMETER")
         End If
         Return smICON_PARAMETER
      End Get
   End Property
   ''' <summary>
   ''' ICON_PARAMETER_IMPORT passes 260.
   ''' </summary>
   Public Shared ReadOnly Property ICON_PARAMETER_IMPORT() As Integer
      Get
         If smICON_PARAMETER_IMPORT = -1 Then
            smICON_PARAMETER_IMPORT = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(260, _
            "ICON_PARAMETER_IMPORT")
         End If
         Return smICON_PARAMETER_IMPORT
      End Get
   End Property
   ''' <summary>
   ''' ICON_PARAMETER_EXPORT passes 261, one after the import entry.
   ''' </summary>
   Public Shared ReadOnly Property ICON_PARAMETER_EXPORT() As Integer
      Get
         If smICON_PARAMETER_EXPORT = -1 Then
            smICON_PARAMETER_EXPORT = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(261, _
            "ICON_PARAMETER_EXPORT")
         End If
         Return smICON_PARAMETER_EXPORT
      End Get
   End Property
   ''' <summary>
   ''' ICON_PARAMETER_CHANGING passes 262.
   ''' </summary>
   Public Shared ReadOnly Property ICON_PARAMETER_CHANGING() As Integer
      Get
         If smICON_PARAMETER_CHANGING = -1 Then
            smICON_PARAMETER_CHANGING = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(262, _
            "ICON_PARAMETER_CHANGING")
         End If
         Return smICON_PARAMETER_CHANGING
      End Get
   End Property
   ''' <summary>
   ''' ICON_PARAMETER_RESULT passes 263 and closes the parameter entries. The OO entries follow from
   ''' 264.
   ''' </summary>
   Public Shared ReadOnly Property ICON_PARAMETER_RESULT() As Integer
      Get
         If smICON_PARAMETER_RESULT = -1 Then
            smICON_PARAMETER_RESULT = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(263, _
            "ICON_PARAMETER_RESULT")
         End If
         Return smICON_PARAMETER_RESULT
      End Get
   End Property
   ''' <summary>
   ''' ICON_OO_CLASS passes 264 and opens the OO entries, which run to ICON_OO_INTERFACE_IC at 277,
   ''' fourteen entries in all.
   ''' </summary>
   Public Shared ReadOnly Property ICON_OO_CLASS() As Integer
      Get
         If smICON_OO_CLASS = -1 Then
            smICON_OO_CLASS = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(264, _
            "ICON_OO_CLASS")
         End If
         Return smICON_OO_CLASS
      End Get
   End Property
   ''' <summary>
   ''' ICON_OO_INTERFACE passes 265, directly after ICON_OO_CLASS.
   ''' </summary>
   Public Shared ReadOnly Property ICON_OO_INTERFACE() As Integer
      Get
         If smICON_OO_INTERFACE = -1 Then
            smICON_OO_INTERFACE = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(265, _
            "ICON_OO_INTERFACE")
         End If
         Return smICON_OO_INTERFACE
      End Get
   End Property
   ''' <summary>
   ''' ICON_OO_ATTRIBUTE passes 266. ICON_OO_CLASS_ATTRIBUTE at 267 and ICON_OO_INST_ATTRIBUTE at
   ''' 268 follow as entries of their own, each with a separate field.
   ''' </summary>
   Public Shared ReadOnly Property ICON_OO_ATTRIBUTE() As Integer
      Get
         If smICON_OO_ATTRIBUTE = -1 Then
            smICON_OO_ATTRIBUTE = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(266, _
            "ICON_OO_ATTRIBUTE")
         End If
         Return smICON_OO_ATTRIBUTE
      End Get
   End Property
   ''' <summary>
   ''' ICON_OO_CLASS_ATTRIBUTE passes 267.
   ''' </summary>
   Public Shared ReadOnly Property ICON_OO_CLASS_ATTRIBUTE() As Integer
      Get
         If smICON_OO_CLASS_ATTRIBUTE = -1 Then
            smICON_OO_CLASS_ATTRIBUTE = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(267, _
            "ICON_OO_CLASS_ATTRIBUTE")
         End If
         Return smICON_OO_CLASS_ATTRIBUTE
      End Get
   End Property
   ''' <summary>
   ''' ICON_OO_INST_ATTRIBUTE passes 268, the last of the three attribute entries.
   ''' </summary>
   Public Shared ReadOnly Property ICON_OO_INST_ATTRIBUTE() As Integer
      Get
         If smICON_OO_INST_ATTRIBUTE = -1 Then
            smICON_OO_INST_ATTRIBUTE = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(268, _
            "ICON_OO_INST_ATTRIBUTE")
         End If
         Return smICON_OO_INST_ATTRIBUTE
      End Get
   End Property
   ''' <summary>
   ''' ICON_OO_METHOD passes 269, with ICON_OO_CLASS_METHOD at 270 and ICON_OO_INST_METHOD at 271.
   ''' They follow the same plain, class, instance order as the attribute entries above.
   ''' </summary>
   Public Shared ReadOnly Property ICON_OO_METHOD() As Integer
      Get
         If smICON_OO_METHOD = -1 Then
            smICON_OO_METHOD = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(269, _
            "ICON_OO_METHOD")
         End If
         Return smICON_OO_METHOD
      End Get
   End Property
   Public Shared ReadOnly Property ICON_OO_CLASS_METHOD() As Integer
      Get
         If smICON_OO_CLASS_METHOD = -1 Then
            smICON_OO_CLASS_METHOD = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(270, _
            "ICON_OO_CLASS_METHOD")
         End If
         Return smICON_OO_CLASS_METHOD
      End Get
   End Property
   ''' <summary>
   ''' ICON_OO_INST_METHOD passes 271, the last of the three method entries.
   ''' </summary>
   Public Shared ReadOnly Property ICON_OO_INST_METHOD() As Integer
      Get
         If smICON_OO_INST_METHOD = -1 Then
            smICON_OO_INST_METHOD = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(271, _
            "ICON_OO_INST_METHOD")
         End If
         Return smICON_OO_INST_METHOD
      End Get
   End Property
   ''' <summary>
   ''' ICON_OO_EVENT passes 272.
   ''' </summary>
   Public Shared ReadOnly Property ICON_OO_EVENT() As Integer
      Get
         If smICON_OO_EVENT = -1 Then
            smICON_OO_EVENT = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(272, _
            "ICON_OO_EVENT")
         End If
         Return smICON_OO_EVENT
      End Get
   End Property
   ''' <summary>
   ''' ICON_OO_CONSTANT passes 273.
   ''' </summary>
   Public Shared ReadOnly Property ICON_OO_CONSTANT() As Integer
      Get
         If smICON_OO_CONSTANT = -1 Then
            smICON_OO_CONSTANT = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(273, _
            "ICON_OO_CONSTANT")
         End If
         Return smICON_OO_CONSTANT
      End Get
   End Property
   ''' <summary>
   ''' ICON_OO_OVERWRITE passes 274.
   ''' </summary>
   Public Shared ReadOnly Property ICON_OO_OVERWRITE() As Integer
      Get
         If smICON_OO_OVERWRITE = -1 Then
            smICON_OO_OVERWRITE = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(274, _
            "ICON_OO_OVERWRITE")
         End If
         Return smICON_OO_OVERWRITE
      End Get
   End Property
   ''' <summary>
   ''' ICON_OO_CONNECTION passes 275.
   ''' </summary>
   Public Shared ReadOnly Property ICON_OO_CONNECTION() As Integer
      Get
         If smICON_OO_CONNECTION = -1 Then
            smICON_OO_CONNECTION = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(275, _
            "ICON_OO_CONNECTION")
         End If
         Return smICON_OO_CONNECTION
      End Get
   End Property
   ''' <summary>
   ''' ICON_OO_INHERITANCE passes 276, the last OO entry before ICON_OO_INTERFACE_IC.
   ''' </summary>
   Public Shared ReadOnly Property ICON_OO_INHERITANCE() As Integer
      Get
         If smICON_OO_INHERITANCE = -1 Then
            smICON_OO_INHERITANCE = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(276, _
            "ICON_OO_INHERITANCE")
         End If
         Return smICON_OO_INHERITANCE
      End Get
   End Property
   ''' <summary>
   ''' ICON_OO_INTERFACE_IC passes 277 and closes the OO entries.
   ''' </summary>
   Public Shared ReadOnly Property ICON_OO_INTERFACE_IC() As Integer
      Get
         If smICON_OO_INTERFACE_IC = -1 Then
            smICON_OO_INTERFACE_IC = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(277, _
            "ICON_OO_INTERFACE_IC")
         End If
         Return smICON_OO_INTERFACE_IC
      End Get
   End Property
   ''' <summary>
   ''' The seven WS entries pass 278 to 284 in the order TRUCK, RAIL, SHIP, PLANE, POST, TRANSFER,
   ''' DOUANE. Each has a separate cache field.
   ''' </summary>
   Public Shared ReadOnly Property ICON_WS_TRUCK() As Integer
      Get
         If smICON_WS_TRUCK = -1 Then
            smICON_WS_TRUCK = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(278, _
            "ICON_WS_TRUCK")
         End If
         Return smICON_WS_TRUCK
      End Get
   End Property
   ''' <summary>
   ''' ICON_WS_RAIL passes 279.
   ''' </summary>
   Public Shared ReadOnly Property ICON_WS_RAIL() As Integer
      Get
         If smICON_WS_RAIL = -1 Then
            smICON_WS_RAIL = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(279, _
            "ICON_WS_RAIL")
         End If
         Return smICON_WS_RAIL
      End Get
   End Property
   ''' <summary>
   ''' ICON_WS_SHIP passes 280.
   ''' </summary>
   Public Shared ReadOnly Property ICON_WS_SHIP() As Integer
      Get
         If smICON_WS_SHIP = -1 Then
            smICON_WS_SHIP = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(280, _
            "ICON_WS_SHIP")
         End If
         Return smICON_WS_SHIP
      End Get
   End Property
   ''' <summary>
   ''' ICON_WS_PLANE passes 281.
   ''' </summary>
   Public Shared ReadOnly Property ICON_WS_PLANE() As Integer
      Get
         If smICON_WS_PLANE = -1 Then
            smICON_WS_PLANE = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(281, _
            "ICON_WS_PLANE")
         End If
         Return smICON_WS_PLANE
      End Get
   End Property
   ''' <summary>
   ''' ICON_WS_POST passes 282.
   ''' </summary>
   Public Shared ReadOnly Property ICON_WS_POST() As Integer
      Get
         If smICON_WS_POST = -1 Then
            smICON_WS_POST = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(282, _
            "ICON_WS_POST")
         End If
         Return smICON_WS_POST
      End Get
   End Property
   ''' <summary>
   ''' ICON_WS_TRANSFER passes 283.
   ''' </summary>
   Public Shared ReadOnly Property ICON_WS_TRANSFER() As Integer
      Get
         If smICON_WS_TRANSFER = -1 Then
            smICON_WS_TRANSFER = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(283, _
            "ICON_WS_TRANSFER")
         End If
         Return smICON_WS_TRANSFER
      End Get
   End Property
   ''' <summary>
   ''' ICON_WS_DOUANE passes 284, the last of the seven WS entries.
   ''' </summary>
   Public Shared ReadOnly Property ICON_WS_DOUANE() As Integer
      Get
         If smICON_WS_DOUANE = -1 Then
            smICON_WS_DOUANE = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(284, _
            "ICON_WS_DOUANE")
         End If
         Return smICON_WS_DOUANE
      End Get
   End Property
   ''' <summary>
   ''' ICON_SELECTION passes 285. That closes the gap-free run begun by ICON_PARAMETER at 259,
   ''' twenty-seven numbers in all.
   ''' </summary>
   Public Shared ReadOnly Property ICON_SELECTION() As Integer
      Get
         If smICON_SELECTION = -1 Then
            smICON_SELECTION = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(285, _
            "ICON_SELECTION")
         End If
         Return smICON_SELECTION
      End Get
   End Property

    Public Shared ReadOnly Property ICON_SYSTEM_STOP_RECORDING() As Integer
      Get
         ' The numbers continue from 286 to 300 at the end of the file, so 300 is the highest
         ' number passed here.
         If smICON_SYSTEM_STOP_RECORDING = -1 Then
            ' First-read trace: the field is -1, so the loader gets 286 and
            ' "ICON_SYSTEM_STOP_RECORDING". The stored result is returned now and on every later
            ' read.
            smICON_SYSTEM_STOP_RECORDING = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(286, _
            "ICON_SYSTEM_STOP_RECORDING")
         End If
         Return smICON_SYSTEM_STOP_RECORDING
      End Get
   End Property
   ''' <summary>
   ''' ICON_FENCING passes 287, between ICON_SYSTEM_STOP_RECORDING at 286 and ICON_BIW_RULES_ACT at
   ''' 288.
   ''' </summary>
   Public Shared ReadOnly Property ICON_FENCING() As Integer
      Get
         If smICON_FENCING = -1 Then
            smICON_FENCING = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(287, _
            "ICON_FENCING")
         End If
         Return smICON_FENCING
      End Get
   End Property
   ''' <summary>
   ''' Here the _ACT entry has the higher number, 288 against 234 for ICON_BIW_RULES_INA. That is
   ''' the reverse of the adjacent pairs, where _ACT takes the lower number.
   ''' </summary>
   Public Shared ReadOnly Property ICON_BIW_RULES_ACT() As Integer
      Get
         If smICON_BIW_RULES_ACT = -1 Then
            smICON_BIW_RULES_ACT = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(288, _
            "ICON_BIW_RULES_ACT")
         End If
         Return smICON_BIW_RULES_ACT
      End Get
   End Property
   ''' <summary>
   ''' The same pairing carries on here: 289/290, then 291/292, then 293/294 for the units pair
   ''' below.
   ''' </summary>
   Public Shared ReadOnly Property ICON_CHARACTERISTICS_ACT() As Integer
      Get
         If smICON_CHARACTERISTICS_ACT = -1 Then
            smICON_CHARACTERISTICS_ACT = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(289, _
            "ICON_CHARACTERISTICS_ACT")
         End If
         Return smICON_CHARACTERISTICS_ACT
      End Get
   End Property
   ''' <summary>
   ''' ICON_CHARACTERISTICS_INA passes 290, the higher number of its pair.
   ''' </summary>
   Public Shared ReadOnly Property ICON_CHARACTERISTICS_INA() As Integer
      Get
         If smICON_CHARACTERISTICS_INA = -1 Then
            smICON_CHARACTERISTICS_INA = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(290, _
            "ICON_CHARACTERISTICS_INA")
         End If
         Return smICON_CHARACTERISTICS_INA
      End Get
   End Property
   ''' <summary>
   ''' ICON_KEYFIGURE_ACT passes 291 and opens the key figure pair.
   ''' </summary>
   Public Shared ReadOnly Property ICON_KEYFIGURE_ACT() As Integer
      Get
         If smICON_KEYFIGURE_ACT = -1 Then
            smICON_KEYFIGURE_ACT = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(291, _
            "ICON_KEYFIGURE_ACT")
         End If
         Return smICON_KEYFIGURE_ACT
      End Get
   End Property
   ''' <summary>
   ''' ICON_KEYFIGURE_INA passes 292.
   ''' </summary>
   Public Shared ReadOnly Property ICON_KEYFIGURE_INA() As Integer
      Get
         If smICON_KEYFIGURE_INA = -1 Then
            smICON_KEYFIGURE_INA = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(292, _
            "ICON_KEYFIGURE_INA")
         End If
         Return smICON_KEYFIGURE_INA
      End Get
   End Property
   ''' <summary>
   ''' ICON_BIW_INFO_OBJECT_UNITS_ACT passes 293 and pairs with the _INA entry at 294. Both name
   ''' strings repeat the property names in full, underscores included.
   ''' </summary>
   Public Shared ReadOnly Property ICON_BIW_INFO_OBJECT_UNITS_ACT() As Integer
      Get
         If smICON_BIW_INFO_OBJECT_UNITS_ACT = -1 Then
            smICON_BIW_INFO_OBJECT_UNITS_ACT = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(293, _
            "ICON_BIW_INFO_OBJECT_UNITS_ACT")
         End If
         Return smICON_BIW_INFO_OBJECT_UNITS_ACT
      End Get
   End Property

   ''' <summary>
   ''' ICON_BIW_INFO_OBJECT_UNITS_INA passes 294 and closes the last _ACT and _INA pair in the file.
   ''' </summary>
   Public Shared ReadOnly Property ICON_BIW_INFO_OBJECT_UNITS_INA() As Integer
      Get
         If smICON_BIW_INFO_OBJECT_UNITS_INA = -1 Then
            smICON_BIW_INFO_OBJECT_UNITS_INA = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(294, _
            "ICON_BIW_INFO_OBJECT_UNITS_INA")
         End If
         Return smICON_BIW_INFO_OBJECT_UNITS_INA
      End Get
   End Property

   Public Shared ReadOnly Property ICON_WORKFLOW_INT_EVENT_DATE() As Integer
      Get
         ' ICON_WORKFLOW_INT_EVENT_DATE passes 295 and sits among the BIW entries in number order,
         ' not next to the workflow entries at 207 to 209.
         If smICON_WORKFLOW_INT_EVENT_DATE = -1 Then
            smICON_WORKFLOW_INT_EVENT_DATE = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(295, _
            "ICON_WORKFLOW_INT_EVENT_DATE")
         End If
         Return smICON_WORKFLOW_INT_EVENT_DATE
      End Get
   End Property

   ''' <summary>
   ''' ICON_BIW_INFO_OBJECT_CATALOGUE passes 296, between the workflow entry at 295 and the set
   ''' entries that start at 297.
   ''' </summary>
   Public Shared ReadOnly Property ICON_BIW_INFO_OBJECT_CATALOGUE() As Integer
      Get
         If smICON_BIW_INFO_OBJECT_CATALOGUE = -1 Then
            smICON_BIW_INFO_OBJECT_CATALOGUE = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(296, _
            "ICON_BIW_INFO_OBJECT_CATALOGUE")
         End If
         Return smICON_BIW_INFO_OBJECT_CATALOGUE
      End Get
   End Property

   ''' <summary>
   ''' The four set entries pass 297 to 300 in the order A, B, SUM, INTERSECTION, one separate cache
   ''' field each.
   ''' </summary>
   Public Shared ReadOnly Property ICON_SET_A() As Integer
      Get
         If smICON_SET_A = -1 Then
            smICON_SET_A = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(297, _
            "ICON_SET_A")
         End If
         Return smICON_SET_A
      End Get
   End Property

   ''' <summary>
   ''' ICON_SET_B passes 298, directly after ICON_SET_A.
   ''' </summary>
   Public Shared ReadOnly Property ICON_SET_B() As Integer
      Get
         If smICON_SET_B = -1 Then
            smICON_SET_B = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(298, _
            "ICON_SET_B")
         End If
         Return smICON_SET_B
      End Get
   End Property

   Public Shared ReadOnly Property ICON_SET_SUM() As Integer
      Get
         If smICON_SET_SUM = -1 Then
            smICON_SET_SUM = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(299, _
            "ICON_SET_SUM")
         End If
         ' This entry passes 299, one after ICON_SET_B at 298 and ICON_SET_A at 297.
         Return smICON_SET_SUM
      End Get
   End Property

   Public Shared ReadOnly Property ICON_SET_INTERSECTION() As Integer
      Get
         If smICON_SET_INTERSECTION = -1 Then
            ' The highest number passed in this file is 300. A further entry added after this one
            ' would continue from there.
            smICON_SET_INTERSECTION = _
            BExImageServices.SAPLoadIconIfNeededReturningIndex(300, _
            "ICON_SET_INTERSECTION")
         End If
         ' As in every cached entry, the value returned is whatever the field holds after the
         ' test, either the index just loaded or the one stored on an earlier read.
         Return smICON_SET_INTERSECTION
      End Get
   End Property

End Class
