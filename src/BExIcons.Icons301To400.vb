Partial Public Class BExIcons
    ''' <summary>
    ''' set icon a minus b
    ''' </summary>
    Public Shared ReadOnly Property ICON_SET_A_MINUS_B() As Integer
        Get
            ' Every property here follows one pattern. A shared field holds -1 until its icon is
            ' first read. The first read calls the loader with a fixed number and name, and later
            ' reads return the stored value without calling the loader again. If the loader hands
            ' back -1, nothing changes, so the next read calls it again; this check is also what
            ' retries. No lock guards the check and the assignment, so two first reads at the same
            ' moment can both reach the loader, and each writes what it got back to the same
            ' field.
            If smICON_SET_A_MINUS_B = -1 Then
                ' The number and the name are sent as a pair. Numbers here start at 301 and rise
                ' by one per property, in declaration order, up to 400. The name is the property's
                ' own name, and the DO NOT LOCALIZE marker keeps it out of translation, so the
                ' string sent to the loader never changes with the language. Changing either value
                ' changes what the loader is asked for.
                smICON_SET_A_MINUS_B = BExImageServices.SAPLoadIconIfNeededReturningIndex(301, "ICON_SET_A_MINUS_B") 'DO NOT LOCALIZE
            End If
            ' Callers get back what the loader returned, not the 301 passed in. Read the property
            ' rather than using the number as an image-list index.
            Return smICON_SET_A_MINUS_B
        End Get
    End Property
    ''' <summary>
    ''' set icon b minus a
    ''' </summary>
    Public Shared ReadOnly Property ICON_SET_B_MINUS_A As Integer
        Get
            If smICON_SET_B_MINUS_A = -1 Then
                ' This has its own number and field, separate from ICON_SET_A_MINUS_B, so loading
                ' one direction never loads the other.
                smICON_SET_B_MINUS_A = BExImageServices.SAPLoadIconIfNeededReturningIndex(302, "ICON_SET_B_MINUS_A") 'DO NOT LOCALIZE
            End If
            Return smICON_SET_B_MINUS_A
        End Get
    End Property
    ''' <summary>
    ''' set icon cpoy in a
    ''' </summary>
    Public Shared ReadOnly Property ICON_SET_COPY_IN_A As Integer
        Get
            If smICON_SET_COPY_IN_A = -1 Then
                ' 303 and 304 are the copy pair and each is cached on its own. The spelling in the
                ' summaries above does not affect the name string, which matches the property.
                smICON_SET_COPY_IN_A = BExImageServices.SAPLoadIconIfNeededReturningIndex(303, "ICON_SET_COPY_IN_A") 'DO NOT LOCALIZE
            End If
            Return smICON_SET_COPY_IN_A
        End Get
    End Property
    ''' <summary>
    ''' set icon cpoy in b
    ''' </summary>
    Public Shared ReadOnly Property ICON_SET_COPY_IN_B As Integer
        Get
            If smICON_SET_COPY_IN_B = -1 Then
                smICON_SET_COPY_IN_B = BExImageServices.SAPLoadIconIfNeededReturningIndex(304, "ICON_SET_COPY_IN_B") 'DO NOT LOCALIZE
            End If
            Return smICON_SET_COPY_IN_B
        End Get
    End Property
    ''' <summary>
    ''' dangerous goods
    ''' </summary>
    Public Shared ReadOnly Property ICON_DANGEROUS_GOODS As Integer
        Get
            If smICON_DANGEROUS_GOODS = -1 Then
                ' Each icon is loaded only when its own property is first read. A screen that
                ' never shows this picture never calls the loader for 305.
                smICON_DANGEROUS_GOODS = BExImageServices.SAPLoadIconIfNeededReturningIndex(305, "ICON_DANGEROUS_GOODS") 'DO NOT LOCALIZE
            End If
            Return smICON_DANGEROUS_GOODS
        End Get
    End Property
    ''' <summary>
    ''' deactivate
    ''' </summary>
    Public Shared ReadOnly Property ICON_DEACTIVATE As Integer
        Get
            If smICON_DEACTIVATE = -1 Then
                smICON_DEACTIVATE = BExImageServices.SAPLoadIconIfNeededReturningIndex(306, "ICON_DEACTIVATE") 'DO NOT LOCALIZE
            End If
            Return smICON_DEACTIVATE
        End Get
    End Property
    ''' <summary>
    ''' deselect block 
    ''' </summary>
    Public Shared ReadOnly Property ICON_DESELECT_BLOCK As Integer
        Get
            If smICON_DESELECT_BLOCK = -1 Then
                smICON_DESELECT_BLOCK = BExImageServices.SAPLoadIconIfNeededReturningIndex(307, "ICON_DESELECT_BLOCK") 'DO NOT LOCALIZE
            End If
            Return smICON_DESELECT_BLOCK
        End Get
    End Property
    ''' <summary>
    ''' icon invert column
    ''' </summary>
    Public Shared ReadOnly Property ICON_INVERT_COLUMN As Integer
        Get
            If smICON_INVERT_COLUMN = -1 Then
                smICON_INVERT_COLUMN = BExImageServices.SAPLoadIconIfNeededReturningIndex(308, "ICON_INVERT_COLUMN") 'DO NOT LOCALIZE
            End If
            Return smICON_INVERT_COLUMN
        End Get
    End Property
    ''' <summary>
    ''' icon invert line
    ''' </summary>
    Public Shared ReadOnly Property ICON_INVERT_LINE As Integer
        Get
            If smICON_INVERT_LINE = -1 Then
                smICON_INVERT_LINE = BExImageServices.SAPLoadIconIfNeededReturningIndex(309, "ICON_INVERT_LINE") 'DO NOT LOCALIZE
            End If
            Return smICON_INVERT_LINE
        End Get
    End Property
    ''' <summary>
    ''' icon foreign tradde
    ''' </summary>
    Public Shared ReadOnly Property ICON_FOREIGN_TRADE As Integer
        Get
            If smICON_FOREIGN_TRADE = -1 Then
                smICON_FOREIGN_TRADE = BExImageServices.SAPLoadIconIfNeededReturningIndex(310, "ICON_FOREIGN_TRADE") 'DO NOT LOCALIZE
            End If
            Return smICON_FOREIGN_TRADE
        End Get
    End Property
    ''' <summary>
    ''' icon message critical small
    ''' </summary>
    Public Shared ReadOnly Property ICON_MESSAGE_CRITICAL_SMALL As Integer
        Get
            If smICON_MESSAGE_CRITICAL_SMALL = -1 Then
                ' 311 to 315 are the small message icons. Each has its own field, so showing an
                ' error icon does not load the warning or question icons.
                smICON_MESSAGE_CRITICAL_SMALL = BExImageServices.SAPLoadIconIfNeededReturningIndex(311, "ICON_MESSAGE_CRITICAL_SMALL") 'DO NOT LOCALIZE
            End If
            Return smICON_MESSAGE_CRITICAL_SMALL
        End Get
    End Property
    ''' <summary>
    ''' Icon Message Error Small
    ''' </summary>
    Public Shared ReadOnly Property ICON_MESSAGE_ERROR_SMALL As Integer
        Get
            If smICON_MESSAGE_ERROR_SMALL = -1 Then
                smICON_MESSAGE_ERROR_SMALL = BExImageServices.SAPLoadIconIfNeededReturningIndex(312, "ICON_MESSAGE_ERROR_SMALL") 'DO NOT LOCALIZE
            End If
            Return smICON_MESSAGE_ERROR_SMALL
        End Get
    End Property
    ''' <summary>
    ''' Icon Message Information Small
    ''' </summary>
    Public Shared ReadOnly Property ICON_MESSAGE_INFORMATION_SMALL As Integer
        Get
            If smICON_MESSAGE_INFORMATION_SMALL = -1 Then
                smICON_MESSAGE_INFORMATION_SMALL = BExImageServices.SAPLoadIconIfNeededReturningIndex(313, "ICON_MESSAGE_INFORMATION_SMALL") 'DO NOT LOCALIZE
            End If
            Return smICON_MESSAGE_INFORMATION_SMALL
        End Get
    End Property
    ''' <summary>
    ''' Icon Message Question Small
    ''' </summary>
    Public Shared ReadOnly Property ICON_MESSAGE_QUESTION_SMALL As Integer
        Get
            If smICON_MESSAGE_QUESTION_SMALL = -1 Then
                smICON_MESSAGE_QUESTION_SMALL = BExImageServices.SAPLoadIconIfNeededReturningIndex(314, "ICON_MESSAGE_QUESTION_SMALL") 'DO NOT LOCALIZE
            End If
            Return smICON_MESSAGE_QUESTION_SMALL
        End Get
    End Property
    ''' <summary>
    ''' Icon Message Warnung Small
    ''' </summary>
    Public Shared ReadOnly Property ICON_MESSAGE_WARNING_SMALL As Integer
        Get
            If smICON_MESSAGE_WARNING_SMALL = -1 Then
                ' 315 is followed by 317 at ICON_SYSTEM_SHORTCUT. ICON_URL sits between them and
                ' loads nothing.
                smICON_MESSAGE_WARNING_SMALL = BExImageServices.SAPLoadIconIfNeededReturningIndex(315, "ICON_MESSAGE_WARNING_SMALL") 'DO NOT LOCALIZE
            End If
            Return smICON_MESSAGE_WARNING_SMALL
        End Get
    End Property
    ''' <summary>
    ''' ICON URL
    ''' </summary>
    Public Shared ReadOnly Property ICON_URL As Integer
        Get
            ' No picture is loaded for this name. It returns whatever TLB_STD_EXECWEB gives, so a
            ' URL shows the same icon at the same index as that entry. No field caches this name
            ' here, and 316 is never passed to the loader.
            Return TLB_STD_EXECWEB
        End Get
    End Property
    ''' <summary>
    ''' ICON System shortcut
    ''' </summary>
    Public Shared ReadOnly Property ICON_SYSTEM_SHORTCUT As Integer
        Get
            If smICON_SYSTEM_SHORTCUT = -1 Then
                ' 317 follows 315. ICON_URL above, which sits between them, takes no number of its
                ' own.
                smICON_SYSTEM_SHORTCUT = BExImageServices.SAPLoadIconIfNeededReturningIndex(317, "ICON_SYSTEM_SHORTCUT") 'DO NOT LOCALIZE
            End If
            Return smICON_SYSTEM_SHORTCUT
        End Get
    End Property
    ''' <summary>
    ''' ICON Planning In
    ''' </summary>
    Public Shared ReadOnly Property ICON_PLANNING_IN As Integer
        Get
            If smICON_PLANNING_IN = -1 Then
                ' 318 and 319 are the planning in and out pair, each with its own number and
                ' field.
                smICON_PLANNING_IN = BExImageServices.SAPLoadIconIfNeededReturningIndex(318, "ICON_PLANNING_IN") 'DO NOT LOCALIZE
            End If
            Return smICON_PLANNING_IN
        End Get
    End Property
    ''' <summary>
    ''' ICON Planning Out
    ''' </summary>
    Public Shared ReadOnly Property ICON_PLANNING_OUT As Integer
        Get
            If smICON_PLANNING_OUT = -1 Then
                smICON_PLANNING_OUT = BExImageServices.SAPLoadIconIfNeededReturningIndex(319, "ICON_PLANNING_OUT") 'DO NOT LOCALIZE
            End If
            Return smICON_PLANNING_OUT
        End Get
    End Property
    ''' <summary>
    ''' ICON SUBMIT
    ''' </summary>
    Public Shared ReadOnly Property ICON_SUBMIT As Integer
        Get
            If smICON_SUBMIT = -1 Then
                ' 320 to 323 cover submit, allow, reject and simulate, each cached on its own.
                smICON_SUBMIT = BExImageServices.SAPLoadIconIfNeededReturningIndex(320, "ICON_SUBMIT") 'DO NOT LOCALIZE
            End If
            Return smICON_SUBMIT
        End Get
    End Property
    ''' <summary>
    ''' ICON ALLOW
    ''' </summary>
    Public Shared ReadOnly Property ICON_ALLOW As Integer
        Get
            If smICON_ALLOW = -1 Then
                smICON_ALLOW = BExImageServices.SAPLoadIconIfNeededReturningIndex(321, "ICON_ALLOW") 'DO NOT LOCALIZE
            End If
            Return smICON_ALLOW
        End Get
    End Property
    ''' <summary>
    ''' ICON REJECT
    ''' </summary>
    Public Shared ReadOnly Property ICON_REJECT As Integer
        Get
            If smICON_REJECT = -1 Then
                smICON_REJECT = BExImageServices.SAPLoadIconIfNeededReturningIndex(322, "ICON_REJECT") 'DO NOT LOCALIZE
            End If
            Return smICON_REJECT
        End Get
    End Property
    ''' <summary>
    ''' ICON Simulate
    ''' </summary>
    Public Shared ReadOnly Property ICON_SIMULATE As Integer
        Get
            If smICON_SIMULATE = -1 Then
                smICON_SIMULATE = BExImageServices.SAPLoadIconIfNeededReturningIndex(323, "ICON_SIMULATE") 'DO NOT LOCALIZE
            End If
            Return smICON_SIMULATE
        End Get
    End Property
    ''' <summary>
    ''' TE RECEIPTS
    ''' </summary>
    Public Shared ReadOnly Property ICON_TE_RECEIPTS As Integer
        Get
            If smICON_TE_RECEIPTS = -1 Then
                ' 324 to 329 form the ICON_TE_ group. The prefix is kept as it stands in the names
                ' sent to the loader.
                smICON_TE_RECEIPTS = BExImageServices.SAPLoadIconIfNeededReturningIndex(324, "ICON_TE_RECEIPTS") 'DO NOT LOCALIZE
            End If
            Return smICON_TE_RECEIPTS
        End Get
    End Property
    ''' <summary>
    ''' TE STOPOVER
    ''' </summary>
    Public Shared ReadOnly Property ICON_TE_STOPOVER As Integer
        Get
            If smICON_TE_STOPOVER = -1 Then
                smICON_TE_STOPOVER = BExImageServices.SAPLoadIconIfNeededReturningIndex(325, "ICON_TE_STOPOVER") 'DO NOT LOCALIZE
            End If
            Return smICON_TE_STOPOVER
        End Get
    End Property
    ''' <summary>
    ''' TE KM Division
    ''' </summary>
    Public Shared ReadOnly Property ICON_TE_KM_DIVISION As Integer
        Get
            If smICON_TE_KM_DIVISION = -1 Then
                smICON_TE_KM_DIVISION = BExImageServices.SAPLoadIconIfNeededReturningIndex(326, "ICON_TE_KM_DIVISION") 'DO NOT LOCALIZE
            End If
            Return smICON_TE_KM_DIVISION
        End Get
    End Property
    ''' <summary>
    ''' TE ADVANCE PAYMENT
    ''' </summary>
    Public Shared ReadOnly Property ICON_TE_ADVANCE_PAYMENT As Integer
        Get
            If smICON_TE_ADVANCE_PAYMENT = -1 Then
                smICON_TE_ADVANCE_PAYMENT = BExImageServices.SAPLoadIconIfNeededReturningIndex(327, "ICON_TE_ADVANCE_PAYMENT") 'DO NOT LOCALIZE
            End If
            Return smICON_TE_ADVANCE_PAYMENT
        End Get
    End Property
    ''' <summary>
    ''' TE Deduction
    ''' </summary>
    Public Shared ReadOnly Property ICON_TE_DEDUCTION As Integer
        Get
            If smICON_TE_DEDUCTION = -1 Then
                smICON_TE_DEDUCTION = BExImageServices.SAPLoadIconIfNeededReturningIndex(328, "ICON_TE_DEDUCTION") 'DO NOT LOCALIZE
            End If
            Return smICON_TE_DEDUCTION
        End Get
    End Property
    ''' <summary>
    ''' TE Costs Assign
    ''' </summary>
    Public Shared ReadOnly Property ICON_TE_COSTS_ASSIGN As Integer
        Get
            If smICON_TE_COSTS_ASSIGN = -1 Then
                smICON_TE_COSTS_ASSIGN = BExImageServices.SAPLoadIconIfNeededReturningIndex(329, "ICON_TE_COSTS_ASSIGN") 'DO NOT LOCALIZE
            End If
            Return smICON_TE_COSTS_ASSIGN
        End Get
    End Property
    ''' <summary>
    ''' History
    ''' </summary>
    Public Shared ReadOnly Property ICON_HISTORY As Integer
        Get
            If smICON_HISTORY = -1 Then
                ' 330 comes right before the ICON_MODIFICATION_ group, which starts at 331.
                smICON_HISTORY = BExImageServices.SAPLoadIconIfNeededReturningIndex(330, "ICON_HISTORY") 'DO NOT LOCALIZE
            End If
            Return smICON_HISTORY
        End Get
    End Property
    ''' <summary>
    ''' Loaded and cached like the documented properties above. 331 to 334 cover the four
    ''' ICON_MODIFICATION_ names.
    ''' </summary>
    Public Shared ReadOnly Property ICON_MODIFICATION_CREATE As Integer
        Get
            If smICON_MODIFICATION_CREATE = -1 Then
                smICON_MODIFICATION_CREATE = BExImageServices.SAPLoadIconIfNeededReturningIndex(331, "ICON_MODIFICATION_CREATE") 'DO NOT LOCALIZE
            End If
            Return smICON_MODIFICATION_CREATE
        End Get
    End Property
    ''' <summary>
    ''' 332, same lazy read as ICON_MODIFICATION_CREATE but with its own field.
    ''' </summary>
    Public Shared ReadOnly Property ICON_MODIFICATION_OVERVIEW As Integer
        Get
            If smICON_MODIFICATION_OVERVIEW = -1 Then
                smICON_MODIFICATION_OVERVIEW = BExImageServices.SAPLoadIconIfNeededReturningIndex(332, "ICON_MODIFICATION_OVERVIEW") 'DO NOT LOCALIZE
            End If
            Return smICON_MODIFICATION_OVERVIEW
        End Get
    End Property
    ''' <summary>
    ''' 333, cached separately from the other modification icons.
    ''' </summary>
    Public Shared ReadOnly Property ICON_MODIFICATION_ORIGINAL As Integer
        Get
            If smICON_MODIFICATION_ORIGINAL = -1 Then
                smICON_MODIFICATION_ORIGINAL = BExImageServices.SAPLoadIconIfNeededReturningIndex(333, "ICON_MODIFICATION_ORIGINAL") 'DO NOT LOCALIZE
            End If
            Return smICON_MODIFICATION_ORIGINAL
        End Get
    End Property
    ''' <summary>
    ''' 334 ends the modification group.
    ''' </summary>
    Public Shared ReadOnly Property ICON_MODIFICATION_RESET As Integer
        Get
            If smICON_MODIFICATION_RESET = -1 Then
                smICON_MODIFICATION_RESET = BExImageServices.SAPLoadIconIfNeededReturningIndex(334, "ICON_MODIFICATION_RESET") 'DO NOT LOCALIZE
            End If
            Return smICON_MODIFICATION_RESET
        End Get
    End Property
    ''' <summary>
    ''' 335, one icon for both states. Nothing here picks between active and inactive.
    ''' </summary>
    Public Shared ReadOnly Property ICON_ACTIVE_INACTIVE As Integer
        Get
            If smICON_ACTIVE_INACTIVE = -1 Then
                smICON_ACTIVE_INACTIVE = BExImageServices.SAPLoadIconIfNeededReturningIndex(335, "ICON_ACTIVE_INACTIVE") 'DO NOT LOCALIZE
            End If
            Return smICON_ACTIVE_INACTIVE
        End Get
    End Property
    ''' <summary>
    ''' 336 starts the ICON_BEN_ group, which runs to 343.
    ''' </summary>
    Public Shared ReadOnly Property ICON_BEN_OFFER As Integer
        Get
            If smICON_BEN_OFFER = -1 Then
                smICON_BEN_OFFER = BExImageServices.SAPLoadIconIfNeededReturningIndex(336, "ICON_BEN_OFFER") 'DO NOT LOCALIZE
            End If
            Return smICON_BEN_OFFER
        End Get
    End Property
    ''' <summary>
    ''' 337, cached apart from ICON_BEN_OFFER, so the two may hold different indexes.
    ''' </summary>
    Public Shared ReadOnly Property ICON_BEN_OFFER_DEFAULT As Integer
        Get
            If smICON_BEN_OFFER_DEFAULT = -1 Then
                smICON_BEN_OFFER_DEFAULT = BExImageServices.SAPLoadIconIfNeededReturningIndex(337, "ICON_BEN_OFFER_DEFAULT") 'DO NOT LOCALIZE
            End If
            Return smICON_BEN_OFFER_DEFAULT
        End Get
    End Property
    ''' <summary>
    ''' 338, next in the offer run.
    ''' </summary>
    Public Shared ReadOnly Property ICON_BEN_OFFER_EVENT As Integer
        Get
            If smICON_BEN_OFFER_EVENT = -1 Then
                smICON_BEN_OFFER_EVENT = BExImageServices.SAPLoadIconIfNeededReturningIndex(338, "ICON_BEN_OFFER_EVENT") 'DO NOT LOCALIZE
            End If
            Return smICON_BEN_OFFER_EVENT
        End Get
    End Property
    ''' <summary>
    ''' 339, last of the four offer icons.
    ''' </summary>
    Public Shared ReadOnly Property ICON_BEN_OFFER_OPEN As Integer
        Get
            If smICON_BEN_OFFER_OPEN = -1 Then
                smICON_BEN_OFFER_OPEN = BExImageServices.SAPLoadIconIfNeededReturningIndex(339, "ICON_BEN_OFFER_OPEN") 'DO NOT LOCALIZE
            End If
            Return smICON_BEN_OFFER_OPEN
        End Get
    End Property
    ''' <summary>
    ''' 340, same pattern as the offer icons.
    ''' </summary>
    Public Shared ReadOnly Property ICON_BEN_WAIVE_COVERAGE As Integer
        Get
            If smICON_BEN_WAIVE_COVERAGE = -1 Then
                smICON_BEN_WAIVE_COVERAGE = BExImageServices.SAPLoadIconIfNeededReturningIndex(340, "ICON_BEN_WAIVE_COVERAGE") 'DO NOT LOCALIZE
            End If
            Return smICON_BEN_WAIVE_COVERAGE
        End Get
    End Property
    ''' <summary>
    ''' 341 falls inside the ICON_BEN_ run although the name has no BEN prefix. The number stays in
    ''' sequence with its neighbours.
    ''' </summary>
    Public Shared ReadOnly Property ICON_DEPENDENTS As Integer
        Get
            If smICON_DEPENDENTS = -1 Then
                smICON_DEPENDENTS = BExImageServices.SAPLoadIconIfNeededReturningIndex(341, "ICON_DEPENDENTS") 'DO NOT LOCALIZE
            End If
            Return smICON_DEPENDENTS
        End Get
    End Property
    ''' <summary>
    ''' 342, next after ICON_DEPENDENTS.
    ''' </summary>
    Public Shared ReadOnly Property ICON_BEN_CURRENT_BENEFITS As Integer
        Get
            If smICON_BEN_CURRENT_BENEFITS = -1 Then
                smICON_BEN_CURRENT_BENEFITS = BExImageServices.SAPLoadIconIfNeededReturningIndex(342, "ICON_BEN_CURRENT_BENEFITS") 'DO NOT LOCALIZE
            End If
            Return smICON_BEN_CURRENT_BENEFITS
        End Get
    End Property
    ''' <summary>
    ''' 343 ends the ICON_BEN_ group.
    ''' </summary>
    Public Shared ReadOnly Property ICON_BEN_TERMINATION As Integer
        Get
            If smICON_BEN_TERMINATION = -1 Then
                smICON_BEN_TERMINATION = BExImageServices.SAPLoadIconIfNeededReturningIndex(343, "ICON_BEN_TERMINATION") 'DO NOT LOCALIZE
            End If
            Return smICON_BEN_TERMINATION
        End Get
    End Property
    ''' <summary>
    ''' ICON/Symbol for Workspace Transport
    ''' </summary>
    Public Shared ReadOnly Property ICON_WS_TRANSPORT As Integer
        Get
            If smICON_WS_TRANSPORT = -1 Then
                ' 344, then the data source pair at 345 and 346.
                smICON_WS_TRANSPORT = BExImageServices.SAPLoadIconIfNeededReturningIndex(344, "ICON_WS_TRANSPORT") 'DO NOT LOCALIZE
            End If
            Return smICON_WS_TRANSPORT
        End Get
    End Property
    ''' <summary>
    ''' ICON/Symbol for Data Source active
    ''' </summary>
    Public Shared ReadOnly Property ICON_ODS_ACT As Integer
        Get
            If smICON_ODS_ACT = -1 Then
                ' 345 and 346 are an active and inactive pair, each with its own field, so the two
                ' states can show different images.
                smICON_ODS_ACT = BExImageServices.SAPLoadIconIfNeededReturningIndex(345, "ICON_ODS_ACT") 'DO NOT LOCALIZE
            End If
            Return smICON_ODS_ACT
        End Get
    End Property
    ''' <summary>
    ''' ICON/Symbol for Data Source inactive
    ''' </summary>
    Public Shared ReadOnly Property ICON_ODS_INA As Integer
        Get
            If smICON_ODS_INA = -1 Then
                smICON_ODS_INA = BExImageServices.SAPLoadIconIfNeededReturningIndex(346, "ICON_ODS_INA") 'DO NOT LOCALIZE
            End If
            Return smICON_ODS_INA
        End Get
    End Property
    ''' <summary>
    ''' ICON/Symbol for Info package
    ''' </summary>
    Public Shared ReadOnly Property ICON_BIW_INFO_PACKAGE As Integer
        Get
            If smICON_BIW_INFO_PACKAGE = -1 Then
                smICON_BIW_INFO_PACKAGE = BExImageServices.SAPLoadIconIfNeededReturningIndex(347, "ICON_BIW_INFO_PACKAGE") 'DO NOT LOCALIZE
            End If
            Return smICON_BIW_INFO_PACKAGE
        End Get
    End Property

    ''' <summary>
    ''' Action faild
    ''' </summary>
    Public Shared ReadOnly Property ICON_ACTION_FAULT As Integer
        Get
            If smICON_ACTION_FAULT = -1 Then
                ' 348 and 349 are failure and success, cached separately, so reading one never
                ' loads the other.
                smICON_ACTION_FAULT = BExImageServices.SAPLoadIconIfNeededReturningIndex(348, "ICON_ACTION_FAULT") 'DO NOT LOCALIZE
            End If
            Return smICON_ACTION_FAULT
        End Get
    End Property

    ''' <summary>
    ''' Action succsess
    ''' </summary>
    Public Shared ReadOnly Property ICON_ACTION_SUCCESS As Integer
        Get
            If smICON_ACTION_SUCCESS = -1 Then
                smICON_ACTION_SUCCESS = BExImageServices.SAPLoadIconIfNeededReturningIndex(349, "ICON_ACTION_SUCCESS") 'DO NOT LOCALIZE
            End If
            Return smICON_ACTION_SUCCESS
        End Get
    End Property

    ''' <summary>
    ''' DIMENSION
    ''' </summary>
    Public Shared ReadOnly Property ICON_DIMENSION As Integer
        Get
            If smICON_DIMENSION = -1 Then
                smICON_DIMENSION = BExImageServices.SAPLoadIconIfNeededReturningIndex(350, "ICON_DIMENSION") 'DO NOT LOCALIZE
            End If
            Return smICON_DIMENSION
        End Get
    End Property
    ''' <summary>
    ''' TIME
    ''' </summary>
    Public Shared ReadOnly Property ICON_TIME_INA As Integer
        Get
            If smICON_TIME_INA = -1 Then
                ' 351 has no active counterpart here, unlike the ICON_ODS_ pair.
                smICON_TIME_INA = BExImageServices.SAPLoadIconIfNeededReturningIndex(351, "ICON_TIME_INA") 'DO NOT LOCALIZE
            End If
            Return smICON_TIME_INA
        End Get
    End Property
    ''' <summary>
    ''' Arrow left
    ''' </summary>
    Public Shared ReadOnly Property ICON_ARROW_LEFT As Integer
        Get
            If smICON_ARROW_LEFT = -1 Then
                ' 352 and 353 are the left and right arrows, each read and cached on its own.
                smICON_ARROW_LEFT = BExImageServices.SAPLoadIconIfNeededReturningIndex(352, "ICON_ARROW_LEFT") 'DO NOT LOCALIZE
            End If
            Return smICON_ARROW_LEFT
        End Get
    End Property
    ''' <summary>
    ''' Arrow right
    ''' </summary>
    Public Shared ReadOnly Property ICON_ARROW_RIGHT As Integer
        Get
            If smICON_ARROW_RIGHT = -1 Then
                smICON_ARROW_RIGHT = BExImageServices.SAPLoadIconIfNeededReturningIndex(353, "ICON_ARROW_RIGHT") 'DO NOT LOCALIZE
            End If
            Return smICON_ARROW_RIGHT
        End Get
    End Property
    ''' <summary>
    ''' ICON ABAP
    ''' </summary>
    Public Shared ReadOnly Property ICON_ABAP As Integer
        Get
            If smICON_ABAP = -1 Then
                ' 354 and 355 share a prefix but not a number or a field. ICON_ABAP_LOCAL never
                ' returns ICON_ABAP's index unless the loader gives both the same.
                smICON_ABAP = BExImageServices.SAPLoadIconIfNeededReturningIndex(354, "ICON_ABAP") 'DO NOT LOCALIZE
            End If
            Return smICON_ABAP
        End Get
    End Property
    ''' <summary>
    ''' ICON ABAP LOCAL
    ''' </summary>
    Public Shared ReadOnly Property ICON_ABAP_LOCAL As Integer
        Get
            If smICON_ABAP_LOCAL = -1 Then
                smICON_ABAP_LOCAL = BExImageServices.SAPLoadIconIfNeededReturningIndex(355, "ICON_ABAP_LOCAL") 'DO NOT LOCALIZE
            End If
            Return smICON_ABAP_LOCAL
        End Get
    End Property
    ''' <summary>
    ''' ICON TRANSFER STRUCTURE
    ''' </summary>
    Public Shared ReadOnly Property ICON_TRANSFER_STRUCTURE As Integer
        Get
            If smICON_TRANSFER_STRUCTURE = -1 Then
                smICON_TRANSFER_STRUCTURE = BExImageServices.SAPLoadIconIfNeededReturningIndex(356, "ICON_TRANSFER_STRUCTURE") 'DO NOT LOCALIZE
            End If
            Return smICON_TRANSFER_STRUCTURE
        End Get
    End Property
    ''' <summary>
    ''' ICON OPERATION
    ''' </summary>
    Public Shared ReadOnly Property ICON_OPERATION As Integer
        Get
            If smICON_OPERATION = -1 Then
                smICON_OPERATION = BExImageServices.SAPLoadIconIfNeededReturningIndex(357, "ICON_OPERATION") 'DO NOT LOCALIZE
            End If
            Return smICON_OPERATION
        End Get
    End Property
    ''' <summary>
    ''' ICON ACTIVITY
    ''' </summary>
    Public Shared ReadOnly Property ICON_ACTIVITY As Integer
        Get
            If smICON_ACTIVITY = -1 Then
                smICON_ACTIVITY = BExImageServices.SAPLoadIconIfNeededReturningIndex(358, "ICON_ACTIVITY") 'DO NOT LOCALIZE
            End If
            Return smICON_ACTIVITY
        End Get
    End Property
    ''' <summary>
    ''' ICON For ORDER
    ''' </summary>
    Public Shared ReadOnly Property ICON_ORDER As Integer
        Get
            If smICON_ORDER = -1 Then
                smICON_ORDER = BExImageServices.SAPLoadIconIfNeededReturningIndex(359, "ICON_ORDER") 'DO NOT LOCALIZE
            End If
            Return smICON_ORDER
        End Get
    End Property
    ''' <summary>
    ''' ICON for CUSTOMER
    ''' </summary>
    Public Shared ReadOnly Property ICON_CUSTOMER As Integer
        Get
            If smICON_CUSTOMER = -1 Then
                smICON_CUSTOMER = BExImageServices.SAPLoadIconIfNeededReturningIndex(360, "ICON_CUSTOMER") 'DO NOT LOCALIZE
            End If
            Return smICON_CUSTOMER
        End Get
    End Property

    ''' <summary>
    ''' ICON for Warehouse
    ''' </summary>
    Public Shared ReadOnly Property ICON_WAREHOUSE As Integer
        Get
            If smICON_WAREHOUSE = -1 Then
                ' 361 and 364 are distinct icons. ICON_CUSTOMER_WAREHOUSE does not combine
                ' ICON_CUSTOMER and ICON_WAREHOUSE here; it asks the loader for its own picture.
                smICON_WAREHOUSE = BExImageServices.SAPLoadIconIfNeededReturningIndex(361, "ICON_WAREHOUSE") 'DO NOT LOCALIZE
            End If
            Return smICON_WAREHOUSE
        End Get
    End Property
    ''' <summary>
    ''' ICON for Dispo-Level
    ''' </summary>
    Public Shared ReadOnly Property ICON_DISPO_LEVEL As Integer
        Get
            If smICON_DISPO_LEVEL = -1 Then
                smICON_DISPO_LEVEL = BExImageServices.SAPLoadIconIfNeededReturningIndex(362, "ICON_DISPO_LEVEL") 'DO NOT LOCALIZE
            End If
            Return smICON_DISPO_LEVEL
        End Get
    End Property

    ''' <summary>
    ''' ICON for Distribution
    ''' </summary>
    Public Shared ReadOnly Property ICON_DISTRIBUTION As Integer
        Get
            If smICON_DISTRIBUTION = -1 Then
                smICON_DISTRIBUTION = BExImageServices.SAPLoadIconIfNeededReturningIndex(363, "ICON_DISTRIBUTION") 'DO NOT LOCALIZE
            End If
            Return smICON_DISTRIBUTION
        End Get
    End Property

    ''' <summary>
    ''' ICON for Customer-Warehouse
    ''' </summary>
    Public Shared ReadOnly Property ICON_CUSTOMER_WAREHOUSE As Integer
        Get
            If smICON_CUSTOMER_WAREHOUSE = -1 Then
                smICON_CUSTOMER_WAREHOUSE = BExImageServices.SAPLoadIconIfNeededReturningIndex(364, "ICON_CUSTOMER_WAREHOUSE") 'DO NOT LOCALIZE
            End If
            Return smICON_CUSTOMER_WAREHOUSE
        End Get
    End Property
    ''' <summary>
    ''' ICON for Transport-Point
    ''' </summary>
    Public Shared ReadOnly Property ICON_TRANSPORT_POINT As Integer
        Get
            If smICON_TRANSPORT_POINT = -1 Then
                smICON_TRANSPORT_POINT = BExImageServices.SAPLoadIconIfNeededReturningIndex(365, "ICON_TRANSPORT_POINT") 'DO NOT LOCALIZE
            End If
            Return smICON_TRANSPORT_POINT
        End Get
    End Property

    ''' <summary>
    ''' ICON for Material
    ''' </summary>
    Public Shared ReadOnly Property ICON_MATERIAL As Integer
        Get
            If smICON_MATERIAL = -1 Then
                smICON_MATERIAL = BExImageServices.SAPLoadIconIfNeededReturningIndex(366, "ICON_MATERIAL") 'DO NOT LOCALIZE
            End If
            Return smICON_MATERIAL
        End Get
    End Property
    ''' <summary>
    ''' ICON for Model
    ''' </summary>
    Public Shared ReadOnly Property ICON_MODEL As Integer
        Get
            If smICON_MODEL = -1 Then
                smICON_MODEL = BExImageServices.SAPLoadIconIfNeededReturningIndex(367, "ICON_MODEL") 'DO NOT LOCALIZE
            End If
            Return smICON_MODEL
        End Get
    End Property
    ''' <summary>
    ''' ICON for Plant
    ''' </summary>
    Public Shared ReadOnly Property ICON_PLANT As Integer
        Get
            If smICON_PLANT = -1 Then
                smICON_PLANT = BExImageServices.SAPLoadIconIfNeededReturningIndex(368, "ICON_PLANT") 'DO NOT LOCALIZE
            End If
            Return smICON_PLANT
        End Get
    End Property

    ''' <summary>
    ''' ICON for Product Group
    ''' </summary>
    Public Shared ReadOnly Property ICON_PRODUCT_GROUP As Integer
        Get
            ' 369 is followed by 371 at ICON_RESOURCE. ICON_RELATIONSHIP sits between them and
            ' loads nothing.
            If smICON_PRODUCT_GROUP = -1 Then
                smICON_PRODUCT_GROUP = BExImageServices.SAPLoadIconIfNeededReturningIndex(369, "ICON_PRODUCT_GROUP") 'DO NOT LOCALIZE
            End If
            Return smICON_PRODUCT_GROUP
        End Get
    End Property
    ''' <summary>
    ''' ICON for Relationship
    ''' </summary>
    Public Shared ReadOnly Property ICON_RELATIONSHIP As Integer
        Get
            ' No picture is loaded for this name. It returns whatever WAD_DP gives, so a
            ' relationship shows the same icon at the same index as that entry. No field caches
            ' this name here, and 370 is never passed to the loader.
            Return WAD_DP
        End Get
    End Property
    ''' <summary>
    ''' ICON for Resource
    ''' </summary>
    Public Shared ReadOnly Property ICON_RESOURCE As Integer
        Get
            If smICON_RESOURCE = -1 Then
                ' 371 follows 369. ICON_RELATIONSHIP above, which sits between them, takes no
                ' number of its own.
                smICON_RESOURCE = BExImageServices.SAPLoadIconIfNeededReturningIndex(371, "ICON_RESOURCE") 'DO NOT LOCALIZE
            End If
            Return smICON_RESOURCE
        End Get
    End Property
    ''' <summary>
    ''' ICON for Store Location
    ''' </summary>
    Public Shared ReadOnly Property ICON_STORE_LOCATION As Integer
        Get
            If smICON_STORE_LOCATION = -1 Then
                smICON_STORE_LOCATION = BExImageServices.SAPLoadIconIfNeededReturningIndex(372, "ICON_STORE_LOCATION") 'DO NOT LOCALIZE
            End If
            Return smICON_STORE_LOCATION
        End Get
    End Property
    ''' <summary>
    ''' ICON for Supplier
    ''' </summary>
    Public Shared ReadOnly Property ICON_SUPPLIER As Integer
        Get
            If smICON_SUPPLIER = -1 Then
                smICON_SUPPLIER = BExImageServices.SAPLoadIconIfNeededReturningIndex(373, "ICON_SUPPLIER") 'DO NOT LOCALIZE
            End If
            Return smICON_SUPPLIER
        End Get
    End Property
    ''' <summary>
    ''' ICON for Transportation Mode
    ''' </summary>
    Public Shared ReadOnly Property ICON_TRANSPORTATION_MODE As Integer
        Get
            If smICON_TRANSPORTATION_MODE = -1 Then
                smICON_TRANSPORTATION_MODE = BExImageServices.SAPLoadIconIfNeededReturningIndex(374, "ICON_TRANSPORTATION_MODE") 'DO NOT LOCALIZE
            End If
            Return smICON_TRANSPORTATION_MODE
        End Get
    End Property
    ''' <summary>
    ''' ICON for Location
    ''' </summary>
    Public Shared ReadOnly Property ICON_LOCATION As Integer
        Get
            If smICON_LOCATION = -1 Then
                smICON_LOCATION = BExImageServices.SAPLoadIconIfNeededReturningIndex(375, "ICON_LOCATION") 'DO NOT LOCALIZE
            End If
            Return smICON_LOCATION
        End Get
    End Property
    ''' <summary>
    ''' ICON for Alert/Exception
    ''' </summary>
    Public Shared ReadOnly Property ICON_ALERT As Integer
        Get
            If smICON_ALERT = -1 Then
                ' 376 to 378 are alert, warning and hint, each cached on its own.
                smICON_ALERT = BExImageServices.SAPLoadIconIfNeededReturningIndex(376, "ICON_ALERT") 'DO NOT LOCALIZE
            End If
            Return smICON_ALERT
        End Get
    End Property
    ''' <summary>
    ''' ICON for Warning
    ''' </summary>
    Public Shared ReadOnly Property ICON_WARNING As Integer
        Get
            If smICON_WARNING = -1 Then
                ' This is separate from ICON_MESSAGE_WARNING_SMALL at 315. It has a different
                ' number and a different field, so the two can hold different indexes.
                smICON_WARNING = BExImageServices.SAPLoadIconIfNeededReturningIndex(377, "ICON_WARNING") 'DO NOT LOCALIZE
            End If
            Return smICON_WARNING
        End Get
    End Property
    ''' <summary>
    ''' ICON for Hint
    ''' </summary>
    Public Shared ReadOnly Property ICON_HINT As Integer
        Get
            If smICON_HINT = -1 Then
                smICON_HINT = BExImageServices.SAPLoadIconIfNeededReturningIndex(378, "ICON_HINT") 'DO NOT LOCALIZE
            End If
            Return smICON_HINT
        End Get
    End Property
    ''' <summary>
    ''' ICON for Working Plan
    ''' </summary>
    Public Shared ReadOnly Property ICON_WORKING_PLAN As Integer
        Get
            If smICON_WORKING_PLAN = -1 Then
                smICON_WORKING_PLAN = BExImageServices.SAPLoadIconIfNeededReturningIndex(379, "ICON_WORKING_PLAN") 'DO NOT LOCALIZE
            End If
            Return smICON_WORKING_PLAN
        End Get
    End Property

    ''' <summary>
    ''' ICON for Maintenance Plan
    ''' </summary>
    Public Shared ReadOnly Property ICON_MAINTENANCE_PLAN As Integer
        Get
            If smICON_MAINTENANCE_PLAN = -1 Then
                smICON_MAINTENANCE_PLAN = BExImageServices.SAPLoadIconIfNeededReturningIndex(380, "ICON_MAINTENANCE_PLAN") 'DO NOT LOCALIZE
            End If
            Return smICON_MAINTENANCE_PLAN
        End Get
    End Property
    ''' <summary>
    ''' ICON for Report
    ''' </summary>
    Public Shared ReadOnly Property ICON_REPORT As Integer
        Get
            If smICON_REPORT = -1 Then
                smICON_REPORT = BExImageServices.SAPLoadIconIfNeededReturningIndex(381, "ICON_REPORT") 'DO NOT LOCALIZE
            End If
            Return smICON_REPORT
        End Get
    End Property
    ''' <summary>
    ''' ICON for Workplace
    ''' </summary>
    Public Shared ReadOnly Property ICON_WORKPLACE As Integer
        Get
            If smICON_WORKPLACE = -1 Then
                smICON_WORKPLACE = BExImageServices.SAPLoadIconIfNeededReturningIndex(382, "ICON_WORKPLACE") 'DO NOT LOCALIZE
            End If
            Return smICON_WORKPLACE
        End Get
    End Property

    ''' <summary>
    ''' ICON for Equipment
    ''' </summary>
    Public Shared ReadOnly Property ICON_EQUIPMENT As Integer
        Get
            If smICON_EQUIPMENT = -1 Then
                smICON_EQUIPMENT = BExImageServices.SAPLoadIconIfNeededReturningIndex(383, "ICON_EQUIPMENT") 'DO NOT LOCALIZE
            End If
            Return smICON_EQUIPMENT
        End Get
    End Property

    ''' <summary>
    ''' ICON for Technical Place
    ''' </summary>
    Public Shared ReadOnly Property ICON_TECHNICAL_PLACE As Integer
        Get
            If smICON_TECHNICAL_PLACE = -1 Then
                smICON_TECHNICAL_PLACE = BExImageServices.SAPLoadIconIfNeededReturningIndex(384, "ICON_TECHNICAL_PLACE") 'DO NOT LOCALIZE
            End If
            Return smICON_TECHNICAL_PLACE
        End Get
    End Property

    ''' <summary>
    ''' ICON for Bill Of Material
    ''' </summary>
    Public Shared ReadOnly Property ICON_BOM As Integer
        Get
            If smICON_BOM = -1 Then
                ' 385 and 386 are the list and its item, loaded independently, so an item icon can
                ' be shown without loading the list icon.
                smICON_BOM = BExImageServices.SAPLoadIconIfNeededReturningIndex(385, "ICON_BOM") 'DO NOT LOCALIZE
            End If
            Return smICON_BOM
        End Get
    End Property

    ''' <summary>
    ''' ICON for Bill Of Material-Item
    ''' </summary>
    Public Shared ReadOnly Property ICON_BOM_ITEM As Integer
        Get
            If smICON_BOM_ITEM = -1 Then
                smICON_BOM_ITEM = BExImageServices.SAPLoadIconIfNeededReturningIndex(386, "ICON_BOM_ITEM") 'DO NOT LOCALIZE
            End If
            Return smICON_BOM_ITEM
        End Get
    End Property

    ''' <summary>
    ''' ICON for Documente
    ''' </summary>
    Public Shared ReadOnly Property ICON_DOCUMENT As Integer
        Get
            If smICON_DOCUMENT = -1 Then
                ' 387 to 389 are the document and revision icons. A revision icon loads its own
                ' picture, not the plain document or material one.
                smICON_DOCUMENT = BExImageServices.SAPLoadIconIfNeededReturningIndex(387, "ICON_DOCUMENT") 'DO NOT LOCALIZE
            End If
            Return smICON_DOCUMENT
        End Get
    End Property


    ''' <summary>
    ''' ICON for Document Revision
    ''' </summary>
    Public Shared ReadOnly Property ICON_DOCUMENT_REVISION As Integer
        Get
            If smICON_DOCUMENT_REVISION = -1 Then
                smICON_DOCUMENT_REVISION = BExImageServices.SAPLoadIconIfNeededReturningIndex(388, "ICON_DOCUMENT_REVISION") 'DO NOT LOCALIZE
            End If
            Return smICON_DOCUMENT_REVISION
        End Get
    End Property


    ''' <summary>
    ''' ICON for Material Revision
    ''' </summary>
    Public Shared ReadOnly Property ICON_MATERIAL_REVISION As Integer
        Get
            If smICON_MATERIAL_REVISION = -1 Then
                smICON_MATERIAL_REVISION = BExImageServices.SAPLoadIconIfNeededReturningIndex(389, "ICON_MATERIAL_REVISION") 'DO NOT LOCALIZE
            End If
            Return smICON_MATERIAL_REVISION
        End Get
    End Property


    ''' <summary>
    ''' ICON for Change-Number
    ''' </summary>
    Public Shared ReadOnly Property ICON_CHANGE_NUMBER As Integer
        Get
            If smICON_CHANGE_NUMBER = -1 Then
                smICON_CHANGE_NUMBER = BExImageServices.SAPLoadIconIfNeededReturningIndex(390, "ICON_CHANGE_NUMBER") 'DO NOT LOCALIZE
            End If
            Return smICON_CHANGE_NUMBER
        End Get
    End Property


    ''' <summary>
    ''' ICON for Flight
    ''' </summary>
    Public Shared ReadOnly Property ICON_FLIGHT As Integer
        Get
            If smICON_FLIGHT = -1 Then
                ' 391 to 394 are the travel icons, each cached on its own.
                smICON_FLIGHT = BExImageServices.SAPLoadIconIfNeededReturningIndex(391, "ICON_FLIGHT") 'DO NOT LOCALIZE
            End If
            Return smICON_FLIGHT
        End Get
    End Property
    ''' <summary>
    ''' ICON for Car
    ''' </summary>
    Public Shared ReadOnly Property ICON_CAR As Integer
        Get
            If smICON_CAR = -1 Then
                smICON_CAR = BExImageServices.SAPLoadIconIfNeededReturningIndex(392, "ICON_CAR") 'DO NOT LOCALIZE
            End If
            Return smICON_CAR
        End Get
    End Property


    ''' <summary>
    ''' ICON for Hotel
    ''' </summary>
    Public Shared ReadOnly Property ICON_HOTEL As Integer
        Get
            If smICON_HOTEL = -1 Then
                smICON_HOTEL = BExImageServices.SAPLoadIconIfNeededReturningIndex(393, "ICON_HOTEL") 'DO NOT LOCALIZE
            End If
            Return smICON_HOTEL
        End Get
    End Property

    ''' <summary>
    ''' ICON for Railway
    ''' </summary>
    Public Shared ReadOnly Property ICON_RAILWAY As Integer
        Get
            If smICON_RAILWAY = -1 Then
                smICON_RAILWAY = BExImageServices.SAPLoadIconIfNeededReturningIndex(394, "ICON_RAILWAY") 'DO NOT LOCALIZE
            End If
            Return smICON_RAILWAY
        End Get
    End Property

    ''' <summary>
    ''' ICON for Money
    ''' </summary>
    Public Shared ReadOnly Property ICON_MONEY As Integer
        Get
            If smICON_MONEY = -1 Then
                smICON_MONEY = BExImageServices.SAPLoadIconIfNeededReturningIndex(395, "ICON_MONEY") 'DO NOT LOCALIZE
            End If
            Return smICON_MONEY
        End Get
    End Property

    ''' <summary>
    ''' ICON for question
    ''' </summary>
    Public Shared ReadOnly Property ICON_QUESTION As Integer
        Get
            If smICON_QUESTION = -1 Then
                smICON_QUESTION = BExImageServices.SAPLoadIconIfNeededReturningIndex(396, "ICON_QUESTION") 'DO NOT LOCALIZE
            End If
            Return smICON_QUESTION
        End Get
    End Property
    ''' <summary>
    ''' ICON for Booking
    ''' </summary>
    Public Shared ReadOnly Property ICON_BOOKING_OK As Integer
        Get
            If smICON_BOOKING_OK = -1 Then
                ' 397 and 398 are the booking pair, separate from the status icons at 399 and 400.
                smICON_BOOKING_OK = BExImageServices.SAPLoadIconIfNeededReturningIndex(397, "ICON_BOOKING_OK") 'DO NOT LOCALIZE
            End If
            Return smICON_BOOKING_OK
        End Get
    End Property
    ''' <summary>
    ''' ICON for Booking Stop
    ''' </summary>
    Public Shared ReadOnly Property ICON_BOOKING_STOP As Integer
        Get
            If smICON_BOOKING_STOP = -1 Then
                smICON_BOOKING_STOP = BExImageServices.SAPLoadIconIfNeededReturningIndex(398, "ICON_BOOKING_STOP") 'DO NOT LOCALIZE
            End If
            Return smICON_BOOKING_STOP
        End Get
    End Property
    ''' <summary>
    ''' ICON for status open
    ''' </summary>
    Public Shared ReadOnly Property ICON_STATUS_OPEN As Integer
        Get
            If smICON_STATUS_OPEN = -1 Then
                smICON_STATUS_OPEN = BExImageServices.SAPLoadIconIfNeededReturningIndex(399, "ICON_STATUS_OPEN") 'DO NOT LOCALIZE
            End If
            Return smICON_STATUS_OPEN
        End Get
    End Property
    ''' <summary>
    ''' ICON for Status BOOKED
    ''' </summary>
    Public Shared ReadOnly Property ICON_STATUS_BOOKED As Integer
        Get
            If smICON_STATUS_BOOKED = -1 Then
                ' 400 is the last number here. Each number from 301 to 400 appears at most once,
                ' always with one name, and that one-to-one match is what keeps each property tied
                ' to one picture.
                smICON_STATUS_BOOKED = BExImageServices.SAPLoadIconIfNeededReturningIndex(400, "ICON_STATUS_BOOKED") 'DO NOT LOCALIZE
            End If
            Return smICON_STATUS_BOOKED
        End Get
    End Property

End Class
