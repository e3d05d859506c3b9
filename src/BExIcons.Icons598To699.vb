Option Explicit On

Partial Public Class BExIcons
    'Static members for icons
#Region "Static Icons"
    ''' <summary>
    ''' Each ICON_ property returns an image index from BExImageServices. The index is fetched on
    ''' first read and then kept in a Shared field named sm plus the property name. Because the
    ''' fields are Shared, every caller in the AppDomain sees the same cached index. The service is
    ''' called again only while a field still holds -1.
    ''' </summary>
    Public Shared ReadOnly Property ICON_BW_TIME_SAP() As Integer
        Get
            ' A value of -1 means "not loaded yet". The getter calls the image service only while
            ' its field holds -1, and once any other value is stored, later reads return it
            ' directly. If the service hands back -1, the field stays -1 and the next read asks
            ' again. If the call throws, the field is left unchanged, the exception reaches
            ' whoever read the property, and the next read retries.
            If (smICON_BW_TIME_SAP) = -1 Then
                ' The number is the icon's position in the image store, and the string repeats the
                ' property name, so the two must stay matched when either is edited. Numbers rise
                ' by one per property in declaration order, from 598 here to 699 at
                ' ICON_DEFAULT_WINDOWS. Where two names should show the same image, this block
                ' returns the other property (see ICON_BW_REPORT_SAP) instead of requesting the
                ' same number again.
                smICON_BW_TIME_SAP = BExImageServices.SAPLoadIconIfNeededReturningIndex(598, "ICON_BW_TIME_SAP")
            End If
            ' After the load above, this value is -1 only when the image service itself returned
            ' -1. Callers that use the index directly must be ready for that value.
            Return smICON_BW_TIME_SAP
        End Get
    End Property
    ''' <summary>
    ''' Store number 599 is 598 + 1, straight after ICON_BW_TIME_SAP. It is the last number before
    ''' position 600, which ICON_BW_REPORT_SAP fills by returning ICON_HTM instead of loading its
    ''' own.
    ''' </summary>
    Public Shared ReadOnly Property ICON_BW_RULES_SAP() As Integer
        Get
            ' The parentheses around the field still leave a plain integer comparison with -1. Any
            ' other stored value, 0 included, counts as loaded and is returned without another
            ' service call.
            If (smICON_BW_RULES_SAP) = -1 Then
                smICON_BW_RULES_SAP = BExImageServices.SAPLoadIconIfNeededReturningIndex(599, "ICON_BW_RULES_SAP")
            End If
            ' Both paths return the same field, so the value a first read stores is exactly the
            ' value it hands back, with no second lookup.
            Return smICON_BW_RULES_SAP
        End Get
    End Property
    ''' <summary>
    ''' The store numbering in this block jumps from 599 to 601 at this property, because this name
    ''' borrows another icon instead of asking for a number of its own.
    ''' </summary>
    Public Shared ReadOnly Property ICON_BW_REPORT_SAP() As Integer
        Get
            ' This name has no cache field of its own and returns the index held for ICON_HTM, so
            ' both names always show the same image. Reading this property first loads store
            ' number 688 through the ICON_HTM getter and fills smICON_HTM. A later ICON_HTM read
            ' then finds the field already set and does not call the image service again.
            Return ICON_HTM
        End Get
    End Property
    ''' <summary>
    ''' This property keeps its own field, smICON_BW_VARIABLE_SAP, unlike ICON_BW_REPORT_SAP just
    ''' above, so reading it never loads or touches smICON_HTM.
    ''' </summary>
    Public Shared ReadOnly Property ICON_BW_VARIABLE_SAP() As Integer
        Get
            If (smICON_BW_VARIABLE_SAP) = -1 Then
                ' At 601 the numbering resumes after the 600 position that ICON_BW_REPORT_SAP
                ' covers by borrowing ICON_HTM.
                smICON_BW_VARIABLE_SAP = BExImageServices.SAPLoadIconIfNeededReturningIndex(601, "ICON_BW_VARIABLE_SAP")
            End If
            Return smICON_BW_VARIABLE_SAP
        End Get
    End Property
    ''' <summary>
    ''' The literal 602 fixes the store position, not the property's place in the file. Moving this
    ''' property elsewhere would leave it asking for 602 but would break the rule that numbers rise
    ''' by one in declaration order.
    ''' </summary>
    Public Shared ReadOnly Property ICON_BW_REF_STRUCTURE_SAP() As Integer
        Get
            If (smICON_BW_REF_STRUCTURE_SAP) = -1 Then
                ' The If test, this assignment, the Return and the string literal all carry the
                ' property's name, so a rename has to change all of them together to keep name and
                ' number matched.
                smICON_BW_REF_STRUCTURE_SAP = BExImageServices.SAPLoadIconIfNeededReturningIndex(602, "ICON_BW_REF_STRUCTURE_SAP")
            End If
            Return smICON_BW_REF_STRUCTURE_SAP
        End Get
    End Property
    ''' <summary>
    ''' 603 = 598 + 5, the sixth position in the block. Five of those six positions are loaded by
    ''' their own getters, and position 600 comes from the ICON_HTM alias.
    ''' </summary>
    Public Shared ReadOnly Property ICON_BW_SELECTION_SAP() As Integer
        Get
            If (smICON_BW_SELECTION_SAP) = -1 Then
                ' If this call throws or returns -1, only smICON_BW_SELECTION_SAP stays unloaded.
                ' Each property keeps its own field, so neighbouring icons are not affected.
                smICON_BW_SELECTION_SAP = BExImageServices.SAPLoadIconIfNeededReturningIndex(603, "ICON_BW_SELECTION_SAP")
            End If
            Return smICON_BW_SELECTION_SAP
        End Get
    End Property

    ''' <summary>
    ''' Store numbers carry on from 603 without a gap, so this section follows the same
    ''' one-per-property sequence as the block above.
    ''' </summary>
    Public Shared ReadOnly Property ICON_INSPECTION_METHOD() As Integer
        Get
            ' No other property in this file returns ICON_INSPECTION_METHOD, so only a read of
            ' this name triggers the load of 604.
            If (smICON_INSPECTION_METHOD) = -1 Then
                ' 604 = 598 + 6, the seventh position of the block and the first of the section
                ' that the summary above opens.
                smICON_INSPECTION_METHOD = BExImageServices.SAPLoadIconIfNeededReturningIndex(604, "ICON_INSPECTION_METHOD")
            End If
            Return smICON_INSPECTION_METHOD
        End Get
    End Property
    ''' <summary>
    ''' ICON_CATALOG (605) and ICON_BW_INFO_CATALOGUE_SAP (610) keep separate fields and separate
    ''' numbers, so loading one never loads the other.
    ''' </summary>
    Public Shared ReadOnly Property ICON_CATALOG() As Integer
        Get
            If (smICON_CATALOG) = -1 Then
                smICON_CATALOG = BExImageServices.SAPLoadIconIfNeededReturningIndex(605, "ICON_CATALOG")
            End If
            ' Callers receive the index that the service returned for store number 605, not 605
            ' itself. Only the service maps one to the other.
            Return smICON_CATALOG
        End Get
    End Property
    Public Shared ReadOnly Property ICON_INSERT_MULTIPLE_LINES() As Integer
        Get
            ' 606 is one past ICON_CATALOG's 605. Only the first read of this property calls the
            ' image service, unless the stored result is -1.
            If (smICON_INSERT_MULTIPLE_LINES) = -1 Then
                smICON_INSERT_MULTIPLE_LINES = BExImageServices.SAPLoadIconIfNeededReturningIndex(606, "ICON_INSERT_MULTIPLE_LINES")
            End If
            Return smICON_INSERT_MULTIPLE_LINES
        End Get
    End Property
    Public Shared ReadOnly Property ICON_INSPECTION_CHARACTERISTIC() As Integer
        Get
            ' This name shares the INSPECTION prefix with ICON_INSPECTION_METHOD at 604, but the
            ' two numbers are independent and each getter loads on its own first read.
            If (smICON_INSPECTION_CHARACTERISTIC) = -1 Then
                smICON_INSPECTION_CHARACTERISTIC = BExImageServices.SAPLoadIconIfNeededReturningIndex(607, "ICON_INSPECTION_CHARACTERISTIC")
            End If
            Return smICON_INSPECTION_CHARACTERISTIC
        End Get
    End Property
    ''' <summary>
    ''' Store number 608 = 598 + 10, the eleventh position in the block.
    ''' </summary>
    Public Shared ReadOnly Property ICON_PHYSICAL_SAMPLE() As Integer
        Get
            If (smICON_PHYSICAL_SAMPLE) = -1 Then
                smICON_PHYSICAL_SAMPLE = BExImageServices.SAPLoadIconIfNeededReturningIndex(608, "ICON_PHYSICAL_SAMPLE")
            End If
            Return smICON_PHYSICAL_SAMPLE
        End Get
    End Property
    Public Shared ReadOnly Property ICON_BW_FORMULA_SAP() As Integer
        Get
            ' Like every loading getter here, this one stores whatever index comes back for 609
            ' and does no range check on it before returning it.
            If (smICON_BW_FORMULA_SAP) = -1 Then
                smICON_BW_FORMULA_SAP = BExImageServices.SAPLoadIconIfNeededReturningIndex(609, "ICON_BW_FORMULA_SAP")
            End If
            Return smICON_BW_FORMULA_SAP
        End Get
    End Property
    ''' <summary>
    ''' 610 follows ICON_BW_FORMULA_SAP's 609. Between here and ICON_BW_SEGMENT_SAP at 622, no
    ''' property name ends in _SAP.
    ''' </summary>
    Public Shared ReadOnly Property ICON_BW_INFO_CATALOGUE_SAP() As Integer
        Get
            If (smICON_BW_INFO_CATALOGUE_SAP) = -1 Then
                smICON_BW_INFO_CATALOGUE_SAP = BExImageServices.SAPLoadIconIfNeededReturningIndex(610, "ICON_BW_INFO_CATALOGUE_SAP")
            End If
            Return smICON_BW_INFO_CATALOGUE_SAP
        End Get
    End Property
    ''' <summary>
    ''' 611 = 610 + 1. The numbering goes on by one across the change from _SAP names to names
    ''' without that suffix.
    ''' </summary>
    Public Shared ReadOnly Property ICON_BUDGET_STRUCTURE_ELEMENT() As Integer
        Get
            If (smICON_BUDGET_STRUCTURE_ELEMENT) = -1 Then
                smICON_BUDGET_STRUCTURE_ELEMENT = BExImageServices.SAPLoadIconIfNeededReturningIndex(611, "ICON_BUDGET_STRUCTURE_ELEMENT")
            End If
            Return smICON_BUDGET_STRUCTURE_ELEMENT
        End Get
    End Property
    ''' <summary>
    ''' Store number 612 = 611 + 1, straight after ICON_BUDGET_STRUCTURE_ELEMENT.
    ''' </summary>
    Public Shared ReadOnly Property ICON_FINANCING() As Integer
        Get
            If (smICON_FINANCING) = -1 Then
                smICON_FINANCING = BExImageServices.SAPLoadIconIfNeededReturningIndex(612, "ICON_FINANCING")
            End If
            Return smICON_FINANCING
        End Get
    End Property
    ''' <summary>
    ''' ICON_RECLASSIFICATION_RULE (613) is declared before ICON_RECLASSIFICATION (614), so the
    ''' longer name has the lower number.
    ''' </summary>
    Public Shared ReadOnly Property ICON_RECLASSIFICATION_RULE() As Integer
        Get
            If (smICON_RECLASSIFICATION_RULE) = -1 Then
                ' This literal and the one in ICON_RECLASSIFICATION differ only by the _RULE
                ' suffix, so each string must stay with its own number, 613 here and 614 below.
                smICON_RECLASSIFICATION_RULE = BExImageServices.SAPLoadIconIfNeededReturningIndex(613, "ICON_RECLASSIFICATION_RULE")
            End If
            Return smICON_RECLASSIFICATION_RULE
        End Get
    End Property
    Public Shared ReadOnly Property ICON_RECLASSIFICATION() As Integer
        Get
            If (smICON_RECLASSIFICATION) = -1 Then
                smICON_RECLASSIFICATION = BExImageServices.SAPLoadIconIfNeededReturningIndex(614, "ICON_RECLASSIFICATION")
            End If
            Return smICON_RECLASSIFICATION
        End Get
    End Property
    Public Shared ReadOnly Property ICON_REMOVE() As Integer
        Get
            ' 615 sits mid-block: it is 598 + 17, with 84 more numbers above it up to 699.
            If (smICON_REMOVE) = -1 Then
                smICON_REMOVE = BExImageServices.SAPLoadIconIfNeededReturningIndex(615, "ICON_REMOVE")
            End If
            Return smICON_REMOVE
        End Get
    End Property
    Public Shared ReadOnly Property ICON_SPECIAL_PURPOSE() As Integer
        Get
            ' Store number 616. The If test and this assignment read and write the same Shared
            ' field, which is the only state this getter keeps.
            If (smICON_SPECIAL_PURPOSE) = -1 Then
                smICON_SPECIAL_PURPOSE = BExImageServices.SAPLoadIconIfNeededReturningIndex(616, "ICON_SPECIAL_PURPOSE")
            End If
            Return smICON_SPECIAL_PURPOSE
        End Get
    End Property
    Public Shared ReadOnly Property ICON_DEPUTY() As Integer
        Get
            ' 617 = 598 + 19, the twentieth position in the block.
            If (smICON_DEPUTY) = -1 Then
                smICON_DEPUTY = BExImageServices.SAPLoadIconIfNeededReturningIndex(617, "ICON_DEPUTY")
            End If
            Return smICON_DEPUTY
        End Get
    End Property
    ''' <summary>
    ''' ICON_BUDGET_UPDATE (618) and ICON_BUDGET_TRANSFER (619) have adjacent numbers but separate
    ''' fields, so one can be loaded while the other still holds -1.
    ''' </summary>
    Public Shared ReadOnly Property ICON_BUDGET_UPDATE() As Integer
        Get
            If (smICON_BUDGET_UPDATE) = -1 Then
                smICON_BUDGET_UPDATE = BExImageServices.SAPLoadIconIfNeededReturningIndex(618, "ICON_BUDGET_UPDATE")
            End If
            Return smICON_BUDGET_UPDATE
        End Get
    End Property
    Public Shared ReadOnly Property ICON_BUDGET_TRANSFER() As Integer
        Get
            ' 619 is the last BUDGET name in the block. The next number, 620, goes to
            ' ICON_BW_SEGMENT_ACT.
            If (smICON_BUDGET_TRANSFER) = -1 Then
                smICON_BUDGET_TRANSFER = BExImageServices.SAPLoadIconIfNeededReturningIndex(619, "ICON_BUDGET_TRANSFER")
            End If
            Return smICON_BUDGET_TRANSFER
        End Get
    End Property
    ''' <summary>
    ''' ICON_BW_SEGMENT_ACT, _INA and _SAP take 620, 621 and 622 in declaration order. Each has its
    ''' own field, so the three names never share a cached index.
    ''' </summary>
    Public Shared ReadOnly Property ICON_BW_SEGMENT_ACT() As Integer
        Get
            If (smICON_BW_SEGMENT_ACT) = -1 Then
                smICON_BW_SEGMENT_ACT = BExImageServices.SAPLoadIconIfNeededReturningIndex(620, "ICON_BW_SEGMENT_ACT")
            End If
            Return smICON_BW_SEGMENT_ACT
        End Get
    End Property
    Public Shared ReadOnly Property ICON_BW_SEGMENT_INA() As Integer
        Get
            If (smICON_BW_SEGMENT_INA) = -1 Then
                ' 621 = 620 + 1, between the ACT and SAP variants.
                smICON_BW_SEGMENT_INA = BExImageServices.SAPLoadIconIfNeededReturningIndex(621, "ICON_BW_SEGMENT_INA")
            End If
            Return smICON_BW_SEGMENT_INA
        End Get
    End Property
    Public Shared ReadOnly Property ICON_BW_SEGMENT_SAP() As Integer
        Get
            If (smICON_BW_SEGMENT_SAP) = -1 Then
                ' 622 is the last _SAP name in this file. Every later name either loads by its own
                ' number or returns another property.
                smICON_BW_SEGMENT_SAP = BExImageServices.SAPLoadIconIfNeededReturningIndex(622, "ICON_BW_SEGMENT_SAP")
            End If
            Return smICON_BW_SEGMENT_SAP
        End Get
    End Property
    ''' <summary>
    ''' 623 = 598 + 25, the twenty-sixth position in the block.
    ''' </summary>
    Public Shared ReadOnly Property ICON_MASS_CHANGE() As Integer
        Get
            If (smICON_MASS_CHANGE) = -1 Then
                smICON_MASS_CHANGE = BExImageServices.SAPLoadIconIfNeededReturningIndex(623, "ICON_MASS_CHANGE")
            End If
            Return smICON_MASS_CHANGE
        End Get
    End Property
    ''' <summary>
    ''' ICON_INTENSIFY_CRITICAL (624) and ICON_INTENSIFY_UNCRITICAL (625) differ by one number and
    ''' by the UN prefix. Swapping the strings between the two getters would pair each number with
    ''' the other's name.
    ''' </summary>
    Public Shared ReadOnly Property ICON_INTENSIFY_CRITICAL() As Integer
        Get
            If (smICON_INTENSIFY_CRITICAL) = -1 Then
                smICON_INTENSIFY_CRITICAL = BExImageServices.SAPLoadIconIfNeededReturningIndex(624, "ICON_INTENSIFY_CRITICAL")
            End If
            Return smICON_INTENSIFY_CRITICAL
        End Get
    End Property
    Public Shared ReadOnly Property ICON_INTENSIFY_UNCRITICAL() As Integer
        Get
            If (smICON_INTENSIFY_UNCRITICAL) = -1 Then
                smICON_INTENSIFY_UNCRITICAL = BExImageServices.SAPLoadIconIfNeededReturningIndex(625, "ICON_INTENSIFY_UNCRITICAL")
            End If
            Return smICON_INTENSIFY_UNCRITICAL
        End Get
    End Property
    Public Shared ReadOnly Property ICON_CHOOSE_COLUMNS() As Integer
        Get
            ' Store number 626 = 598 + 28, one past ICON_INTENSIFY_UNCRITICAL.
            If (smICON_CHOOSE_COLUMNS) = -1 Then
                smICON_CHOOSE_COLUMNS = BExImageServices.SAPLoadIconIfNeededReturningIndex(626, "ICON_CHOOSE_COLUMNS")
            End If
            Return smICON_CHOOSE_COLUMNS
        End Get
    End Property
    ''' <summary>
    ''' ICON_TOTAL_UP (627) and ICON_TOTAL_DOWN (628), like ICON_PAGE_UP (629) and ICON_PAGE_DOWN
    ''' (630), are declared UP first, so the UP name has the lower number of its pair.
    ''' </summary>
    Public Shared ReadOnly Property ICON_TOTAL_UP() As Integer
        Get
            If (smICON_TOTAL_UP) = -1 Then
                smICON_TOTAL_UP = BExImageServices.SAPLoadIconIfNeededReturningIndex(627, "ICON_TOTAL_UP")
            End If
            Return smICON_TOTAL_UP
        End Get
    End Property
    Public Shared ReadOnly Property ICON_TOTAL_DOWN() As Integer
        Get
            ' 628 = 627 + 1, and it stays independent of 627. Reading ICON_TOTAL_UP does not fill
            ' smICON_TOTAL_DOWN.
            If (smICON_TOTAL_DOWN) = -1 Then
                smICON_TOTAL_DOWN = BExImageServices.SAPLoadIconIfNeededReturningIndex(628, "ICON_TOTAL_DOWN")
            End If
            Return smICON_TOTAL_DOWN
        End Get
    End Property
    Public Shared ReadOnly Property ICON_PAGE_UP() As Integer
        Get
            If (smICON_PAGE_UP) = -1 Then
                smICON_PAGE_UP = BExImageServices.SAPLoadIconIfNeededReturningIndex(629, "ICON_PAGE_UP")
            End If
            Return smICON_PAGE_UP
        End Get
    End Property
    Public Shared ReadOnly Property ICON_PAGE_DOWN() As Integer
        Get
            If (smICON_PAGE_DOWN) = -1 Then
                smICON_PAGE_DOWN = BExImageServices.SAPLoadIconIfNeededReturningIndex(630, "ICON_PAGE_DOWN")
            End If
            Return smICON_PAGE_DOWN
        End Get
    End Property
    ''' <summary>
    ''' ICON_READ_FILE, ICON_WRITE_FILE and ICON_EDIT_FILE take 631, 632 and 633 in declaration
    ''' order.
    ''' </summary>
    Public Shared ReadOnly Property ICON_READ_FILE() As Integer
        Get
            If (smICON_READ_FILE) = -1 Then
                smICON_READ_FILE = BExImageServices.SAPLoadIconIfNeededReturningIndex(631, "ICON_READ_FILE")
            End If
            Return smICON_READ_FILE
        End Get
    End Property
    Public Shared ReadOnly Property ICON_WRITE_FILE() As Integer
        Get
            ' 632 = 631 + 1. Each of the three FILE getters caches in its own field and loads on
            ' its own first read.
            If (smICON_WRITE_FILE) = -1 Then
                smICON_WRITE_FILE = BExImageServices.SAPLoadIconIfNeededReturningIndex(632, "ICON_WRITE_FILE")
            End If
            Return smICON_WRITE_FILE
        End Get
    End Property
    Public Shared ReadOnly Property ICON_EDIT_FILE() As Integer
        Get
            If (smICON_EDIT_FILE) = -1 Then
                smICON_EDIT_FILE = BExImageServices.SAPLoadIconIfNeededReturningIndex(633, "ICON_EDIT_FILE")
            End If
            Return smICON_EDIT_FILE
        End Get
    End Property
    ''' <summary>
    ''' 634 and 635 go to the two PS_ names, which are declared one after the other.
    ''' </summary>
    Public Shared ReadOnly Property ICON_PS_MILESTONE() As Integer
        Get
            If (smICON_PS_MILESTONE) = -1 Then
                smICON_PS_MILESTONE = BExImageServices.SAPLoadIconIfNeededReturningIndex(634, "ICON_PS_MILESTONE")
            End If
            Return smICON_PS_MILESTONE
        End Get
    End Property
    Public Shared ReadOnly Property ICON_PS_PROJECT_TEXT() As Integer
        Get
            If (smICON_PS_PROJECT_TEXT) = -1 Then
                smICON_PS_PROJECT_TEXT = BExImageServices.SAPLoadIconIfNeededReturningIndex(635, "ICON_PS_PROJECT_TEXT")
            End If
            Return smICON_PS_PROJECT_TEXT
        End Get
    End Property
    ''' <summary>
    ''' 636 is the last number before position 637, which ICON_STRUCTURE covers by returning
    ''' TLB_WAD_HTMLTAB instead of loading.
    ''' </summary>
    Public Shared ReadOnly Property ICON_ELEMENT() As Integer
        Get
            If (smICON_ELEMENT) = -1 Then
                smICON_ELEMENT = BExImageServices.SAPLoadIconIfNeededReturningIndex(636, "ICON_ELEMENT")
            End If
            Return smICON_ELEMENT
        End Get
    End Property
    ''' <summary>
    ''' This getter makes no service call, so reading it costs whatever TLB_WAD_HTMLTAB costs, and
    ''' any change to that property changes this result too.
    ''' </summary>
    Public Shared ReadOnly Property ICON_STRUCTURE() As Integer
        Get
            ' This property shares the index of TLB_WAD_HTMLTAB and keeps no field of its own. Any
            ' loading or caching happens in that property, not here. The store numbering jumps
            ' from 636 to 638 at this point.
            Return TLB_WAD_HTMLTAB
        End Get
    End Property

    ''' <summary>
    ''' At 638 the numbering resumes after the 637 position that ICON_STRUCTURE covers by returning
    ''' TLB_WAD_HTMLTAB.
    ''' </summary>
    Public Shared ReadOnly Property ICON_WS_WHSE_STOCK() As Integer
        Get
            If (smICON_WS_WHSE_STOCK) = -1 Then
                ' 638 = 598 + 40, the forty-first position. Only thirty-nine of those positions
                ' are loaded by their own getters, because 600 and 637 return other properties.
                smICON_WS_WHSE_STOCK = BExImageServices.SAPLoadIconIfNeededReturningIndex(638, "ICON_WS_WHSE_STOCK")
            End If
            Return smICON_WS_WHSE_STOCK
        End Get
    End Property
    ''' <summary>
    ''' ICON_ROUTING (639) begins a run of names containing ROUTING that lasts through
    ''' ICON_ROUTING_SEQUENCE (643), with ICON_MATERIAL_ROUTING_ALLOC at 640 inside it.
    ''' </summary>
    Public Shared ReadOnly Property ICON_ROUTING() As Integer
        Get
            If (smICON_ROUTING) = -1 Then
                smICON_ROUTING = BExImageServices.SAPLoadIconIfNeededReturningIndex(639, "ICON_ROUTING")
            End If
            Return smICON_ROUTING
        End Get
    End Property
    Public Shared ReadOnly Property ICON_MATERIAL_ROUTING_ALLOC() As Integer
        Get
            If (smICON_MATERIAL_ROUTING_ALLOC) = -1 Then
                smICON_MATERIAL_ROUTING_ALLOC = BExImageServices.SAPLoadIconIfNeededReturningIndex(640, "ICON_MATERIAL_ROUTING_ALLOC")
            End If
            Return smICON_MATERIAL_ROUTING_ALLOC
        End Get
    End Property
    Public Shared ReadOnly Property ICON_ROUTING_SUB_OPERATION() As Integer
        Get
            ' 641 and 642 go to the two SUB_OPERATION names. The REF variant is declared second,
            ' so it takes the higher number.
            If (smICON_ROUTING_SUB_OPERATION) = -1 Then
                smICON_ROUTING_SUB_OPERATION = BExImageServices.SAPLoadIconIfNeededReturningIndex(641, "ICON_ROUTING_SUB_OPERATION")
            End If
            Return smICON_ROUTING_SUB_OPERATION
        End Get
    End Property
    Public Shared ReadOnly Property ICON_ROUTING_REF_SUB_OPERATION() As Integer
        Get
            If (smICON_ROUTING_REF_SUB_OPERATION) = -1 Then
                smICON_ROUTING_REF_SUB_OPERATION = BExImageServices.SAPLoadIconIfNeededReturningIndex(642, "ICON_ROUTING_REF_SUB_OPERATION")
            End If
            Return smICON_ROUTING_REF_SUB_OPERATION
        End Get
    End Property
    Public Shared ReadOnly Property ICON_ROUTING_SEQUENCE() As Integer
        Get
            ' 643 = 598 + 45, the last of the names containing ROUTING.
            If (smICON_ROUTING_SEQUENCE) = -1 Then
                smICON_ROUTING_SEQUENCE = BExImageServices.SAPLoadIconIfNeededReturningIndex(643, "ICON_ROUTING_SEQUENCE")
            End If
            Return smICON_ROUTING_SEQUENCE
        End Get
    End Property
    ''' <summary>
    ''' Store number 644 = 643 + 1, straight after ICON_ROUTING_SEQUENCE.
    ''' </summary>
    Public Shared ReadOnly Property ICON_BOM_SUB_ITEM() As Integer
        Get
            If (smICON_BOM_SUB_ITEM) = -1 Then
                smICON_BOM_SUB_ITEM = BExImageServices.SAPLoadIconIfNeededReturningIndex(644, "ICON_BOM_SUB_ITEM")
            End If
            Return smICON_BOM_SUB_ITEM
        End Get
    End Property
    ''' <summary>
    ''' 645, 646 and 647 run in declaration order across ICON_EFFECTIVITY_PERIOD, ICON_KEY_DATE and
    ''' ICON_SELECTION_PERIOD.
    ''' </summary>
    Public Shared ReadOnly Property ICON_EFFECTIVITY_PERIOD() As Integer
        Get
            If (smICON_EFFECTIVITY_PERIOD) = -1 Then
                smICON_EFFECTIVITY_PERIOD = BExImageServices.SAPLoadIconIfNeededReturningIndex(645, "ICON_EFFECTIVITY_PERIOD")
            End If
            Return smICON_EFFECTIVITY_PERIOD
        End Get
    End Property
    Public Shared ReadOnly Property ICON_KEY_DATE() As Integer
        Get
            If (smICON_KEY_DATE) = -1 Then
                smICON_KEY_DATE = BExImageServices.SAPLoadIconIfNeededReturningIndex(646, "ICON_KEY_DATE")
            End If
            Return smICON_KEY_DATE
        End Get
    End Property
    Public Shared ReadOnly Property ICON_SELECTION_PERIOD() As Integer
        Get
            If (smICON_SELECTION_PERIOD) = -1 Then
                smICON_SELECTION_PERIOD = BExImageServices.SAPLoadIconIfNeededReturningIndex(647, "ICON_SELECTION_PERIOD")
            End If
            Return smICON_SELECTION_PERIOD
        End Get
    End Property
    ''' <summary>
    ''' ICON_EFF (648) is a separate name from ICON_EFFECTIVITY_PERIOD (645), with its own field and
    ''' number. Reading one does not load the other.
    ''' </summary>
    Public Shared ReadOnly Property ICON_EFF() As Integer
        Get
            If (smICON_EFF) = -1 Then
                smICON_EFF = BExImageServices.SAPLoadIconIfNeededReturningIndex(648, "ICON_EFF")
            End If
            Return smICON_EFF
        End Get
    End Property
    ''' <summary>
    ''' 649 is the last number in the 640s, and 650 follows at ICON_REPORT_CALL.
    ''' </summary>
    Public Shared ReadOnly Property ICON_SUPPLY_AREA() As Integer
        Get
            If (smICON_SUPPLY_AREA) = -1 Then
                smICON_SUPPLY_AREA = BExImageServices.SAPLoadIconIfNeededReturningIndex(649, "ICON_SUPPLY_AREA")
            End If
            Return smICON_SUPPLY_AREA
        End Get
    End Property
    ''' <summary>
    ''' ICON_REPORT_CALL loads 650 itself, while ICON_BW_REPORT_SAP takes 688 through ICON_HTM. The
    ''' two REPORT names do not share an index.
    ''' </summary>
    Public Shared ReadOnly Property ICON_REPORT_CALL() As Integer
        Get
            If (smICON_REPORT_CALL) = -1 Then
                smICON_REPORT_CALL = BExImageServices.SAPLoadIconIfNeededReturningIndex(650, "ICON_REPORT_CALL")
            End If
            Return smICON_REPORT_CALL
        End Get
    End Property
    ''' <summary>
    ''' ICON_ASSIGN (651) and ICON_UNASSIGN (652) have adjacent numbers, and the UN form is declared
    ''' second.
    ''' </summary>
    Public Shared ReadOnly Property ICON_ASSIGN() As Integer
        Get
            If (smICON_ASSIGN) = -1 Then
                smICON_ASSIGN = BExImageServices.SAPLoadIconIfNeededReturningIndex(651, "ICON_ASSIGN")
            End If
            Return smICON_ASSIGN
        End Get
    End Property
    Public Shared ReadOnly Property ICON_UNASSIGN() As Integer
        Get
            If (smICON_UNASSIGN) = -1 Then
                smICON_UNASSIGN = BExImageServices.SAPLoadIconIfNeededReturningIndex(652, "ICON_UNASSIGN")
            End If
            Return smICON_UNASSIGN
        End Get
    End Property
    ''' <summary>
    ''' 653 and 654 go to the two SYSTEM_ names declared here. ICON_SYSTEMS (659) and
    ''' ICON_SYSTEM_DESELECT (668) get their own numbers further on.
    ''' </summary>
    Public Shared ReadOnly Property ICON_SYSTEM_START_RECORDING() As Integer
        Get
            If (smICON_SYSTEM_START_RECORDING) = -1 Then
                smICON_SYSTEM_START_RECORDING = BExImageServices.SAPLoadIconIfNeededReturningIndex(653, "ICON_SYSTEM_START_RECORDING")
            End If
            Return smICON_SYSTEM_START_RECORDING
        End Get
    End Property
    Public Shared ReadOnly Property ICON_SYSTEM_PLAY() As Integer
        Get
            If (smICON_SYSTEM_PLAY) = -1 Then
                smICON_SYSTEM_PLAY = BExImageServices.SAPLoadIconIfNeededReturningIndex(654, "ICON_SYSTEM_PLAY")
            End If
            Return smICON_SYSTEM_PLAY
        End Get
    End Property
    ''' <summary>
    ''' ICON_TRANSLATION (655) and ICON_TRANSLATION_SHOW (656) load separately, even though one name
    ''' extends the other.
    ''' </summary>
    Public Shared ReadOnly Property ICON_TRANSLATION() As Integer
        Get
            If (smICON_TRANSLATION) = -1 Then
                smICON_TRANSLATION = BExImageServices.SAPLoadIconIfNeededReturningIndex(655, "ICON_TRANSLATION")
            End If
            Return smICON_TRANSLATION
        End Get
    End Property
    Public Shared ReadOnly Property ICON_TRANSLATION_SHOW() As Integer
        Get
            If (smICON_TRANSLATION_SHOW) = -1 Then
                smICON_TRANSLATION_SHOW = BExImageServices.SAPLoadIconIfNeededReturningIndex(656, "ICON_TRANSLATION_SHOW")
            End If
            Return smICON_TRANSLATION_SHOW
        End Get
    End Property
    ''' <summary>
    ''' 657 = 598 + 59, the sixtieth position in the block.
    ''' </summary>
    Public Shared ReadOnly Property ICON_CHANGE_PASSWORD() As Integer
        Get
            If (smICON_CHANGE_PASSWORD) = -1 Then
                smICON_CHANGE_PASSWORD = BExImageServices.SAPLoadIconIfNeededReturningIndex(657, "ICON_CHANGE_PASSWORD")
            End If
            Return smICON_CHANGE_PASSWORD
        End Get
    End Property
    ''' <summary>
    ''' Store number 658 = 657 + 1, straight after ICON_CHANGE_PASSWORD.
    ''' </summary>
    Public Shared ReadOnly Property ICON_DISTRIBUTE() As Integer
        Get
            If (smICON_DISTRIBUTE) = -1 Then
                smICON_DISTRIBUTE = BExImageServices.SAPLoadIconIfNeededReturningIndex(658, "ICON_DISTRIBUTE")
            End If
            Return smICON_DISTRIBUTE
        End Get
    End Property
    ''' <summary>
    ''' ICON_SYSTEMS takes 659 with its own field, independent of the SYSTEM_ names at 653 and 654.
    ''' </summary>
    Public Shared ReadOnly Property ICON_SYSTEMS() As Integer
        Get
            If (smICON_SYSTEMS) = -1 Then
                smICON_SYSTEMS = BExImageServices.SAPLoadIconIfNeededReturningIndex(659, "ICON_SYSTEMS")
            End If
            Return smICON_SYSTEMS
        End Get
    End Property
    ''' <summary>
    ''' 660 = 598 + 62, one past ICON_SYSTEMS.
    ''' </summary>
    Public Shared ReadOnly Property ICON_ACTIVITY_GROUP() As Integer
        Get
            If (smICON_ACTIVITY_GROUP) = -1 Then
                smICON_ACTIVITY_GROUP = BExImageServices.SAPLoadIconIfNeededReturningIndex(660, "ICON_ACTIVITY_GROUP")
            End If
            Return smICON_ACTIVITY_GROUP
        End Get
    End Property
    ''' <summary>
    ''' Store number 661, straight after ICON_ACTIVITY_GROUP's 660.
    ''' </summary>
    Public Shared ReadOnly Property ICON_USERGROUP() As Integer
        Get
            If (smICON_USERGROUP) = -1 Then
                smICON_USERGROUP = BExImageServices.SAPLoadIconIfNeededReturningIndex(661, "ICON_USERGROUP")
            End If
            Return smICON_USERGROUP
        End Get
    End Property
    ''' <summary>
    ''' Store number 662. A -1 result here is retried on the next read, as in every loading getter
    ''' in this file.
    ''' </summary>
    Public Shared ReadOnly Property ICON_UNLINK() As Integer
        Get
            If (smICON_UNLINK) = -1 Then
                smICON_UNLINK = BExImageServices.SAPLoadIconIfNeededReturningIndex(662, "ICON_UNLINK")
            End If
            Return smICON_UNLINK
        End Get
    End Property
    ''' <summary>
    ''' ICON_CONTENT_OBJECT (663) and ICON_OBJECT_LIST (664) have adjacent numbers and separate
    ''' fields.
    ''' </summary>
    Public Shared ReadOnly Property ICON_CONTENT_OBJECT() As Integer
        Get
            If (smICON_CONTENT_OBJECT) = -1 Then
                smICON_CONTENT_OBJECT = BExImageServices.SAPLoadIconIfNeededReturningIndex(663, "ICON_CONTENT_OBJECT")
            End If
            Return smICON_CONTENT_OBJECT
        End Get
    End Property
    Public Shared ReadOnly Property ICON_OBJECT_LIST() As Integer
        Get
            If (smICON_OBJECT_LIST) = -1 Then
                smICON_OBJECT_LIST = BExImageServices.SAPLoadIconIfNeededReturningIndex(664, "ICON_OBJECT_LIST")
            End If
            Return smICON_OBJECT_LIST
        End Get
    End Property
    ''' <summary>
    ''' Store number 665 = 664 + 1, straight after ICON_OBJECT_LIST.
    ''' </summary>
    Public Shared ReadOnly Property ICON_FOLDER() As Integer
        Get
            If (smICON_FOLDER) = -1 Then
                smICON_FOLDER = BExImageServices.SAPLoadIconIfNeededReturningIndex(665, "ICON_FOLDER")
            End If
            Return smICON_FOLDER
        End Get
    End Property
    ''' <summary>
    ''' ICON_DIFFERENCE (666) and ICON_DIFFERENCE_BACK (667) follow the TRANSLATION pair's pattern:
    ''' shorter name first, lower number.
    ''' </summary>
    Public Shared ReadOnly Property ICON_DIFFERENCE() As Integer
        Get
            If (smICON_DIFFERENCE) = -1 Then
                smICON_DIFFERENCE = BExImageServices.SAPLoadIconIfNeededReturningIndex(666, "ICON_DIFFERENCE")
            End If
            Return smICON_DIFFERENCE
        End Get
    End Property
    Public Shared ReadOnly Property ICON_DIFFERENCE_BACK() As Integer
        Get
            If (smICON_DIFFERENCE_BACK) = -1 Then
                smICON_DIFFERENCE_BACK = BExImageServices.SAPLoadIconIfNeededReturningIndex(667, "ICON_DIFFERENCE_BACK")
            End If
            Return smICON_DIFFERENCE_BACK
        End Get
    End Property
    ''' <summary>
    ''' Store number 668, straight after ICON_DIFFERENCE_BACK's 667.
    ''' </summary>
    Public Shared ReadOnly Property ICON_SYSTEM_DESELECT() As Integer
        Get
            If (smICON_SYSTEM_DESELECT) = -1 Then
                smICON_SYSTEM_DESELECT = BExImageServices.SAPLoadIconIfNeededReturningIndex(668, "ICON_SYSTEM_DESELECT")
            End If
            Return smICON_SYSTEM_DESELECT
        End Get
    End Property
    ''' <summary>
    ''' Store number 669 = 598 + 71.
    ''' </summary>
    Public Shared ReadOnly Property ICON_ADOPT() As Integer
        Get
            If (smICON_ADOPT) = -1 Then
                smICON_ADOPT = BExImageServices.SAPLoadIconIfNeededReturningIndex(669, "ICON_ADOPT")
            End If
            Return smICON_ADOPT
        End Get
    End Property
    ''' <summary>
    ''' 670 = 598 + 72, the seventy-third position in the block.
    ''' </summary>
    Public Shared ReadOnly Property ICON_TERMINOLOGY() As Integer
        Get
            If (smICON_TERMINOLOGY) = -1 Then
                smICON_TERMINOLOGY = BExImageServices.SAPLoadIconIfNeededReturningIndex(670, "ICON_TERMINOLOGY")
            End If
            Return smICON_TERMINOLOGY
        End Get
    End Property
    ''' <summary>
    ''' Store number 671, one past ICON_TERMINOLOGY.
    ''' </summary>
    Public Shared ReadOnly Property ICON_TRIANGULAR_RELATIONSHIP() As Integer
        Get
            If (smICON_TRIANGULAR_RELATIONSHIP) = -1 Then
                smICON_TRIANGULAR_RELATIONSHIP = BExImageServices.SAPLoadIconIfNeededReturningIndex(671, "ICON_TRIANGULAR_RELATIONSHIP")
            End If
            Return smICON_TRIANGULAR_RELATIONSHIP
        End Get
    End Property
    ''' <summary>
    ''' Store number 672 = 671 + 1.
    ''' </summary>
    Public Shared ReadOnly Property ICON_AEW_PROJECT() As Integer
        Get
            If (smICON_AEW_PROJECT) = -1 Then
                smICON_AEW_PROJECT = BExImageServices.SAPLoadIconIfNeededReturningIndex(672, "ICON_AEW_PROJECT")
            End If
            Return smICON_AEW_PROJECT
        End Get
    End Property
    ''' <summary>
    ''' 673 and 674 go to ICON_SICKNESS and ICON_HOLIDAY in declaration order.
    ''' </summary>
    Public Shared ReadOnly Property ICON_SICKNESS() As Integer
        Get
            If (smICON_SICKNESS) = -1 Then
                smICON_SICKNESS = BExImageServices.SAPLoadIconIfNeededReturningIndex(673, "ICON_SICKNESS")
            End If
            Return smICON_SICKNESS
        End Get
    End Property
    Public Shared ReadOnly Property ICON_HOLIDAY() As Integer
        Get
            If (smICON_HOLIDAY) = -1 Then
                smICON_HOLIDAY = BExImageServices.SAPLoadIconIfNeededReturningIndex(674, "ICON_HOLIDAY")
            End If
            Return smICON_HOLIDAY
        End Get
    End Property
    ''' <summary>
    ''' Store number 675, straight after ICON_HOLIDAY's 674.
    ''' </summary>
    Public Shared ReadOnly Property ICON_ROLE() As Integer
        Get
            If (smICON_ROLE) = -1 Then
                smICON_ROLE = BExImageServices.SAPLoadIconIfNeededReturningIndex(675, "ICON_ROLE")
            End If
            Return smICON_ROLE
        End Get
    End Property
    ''' <summary>
    ''' 676 is the last number before the section marked by the summary below, which starts at 677
    ''' with ICON_PDF.
    ''' </summary>
    Public Shared ReadOnly Property ICON_PERSONNEL_ADMINISTRATION() As Integer
        Get
            If (smICON_PERSONNEL_ADMINISTRATION) = -1 Then
                smICON_PERSONNEL_ADMINISTRATION = BExImageServices.SAPLoadIconIfNeededReturningIndex(676, "ICON_PERSONNEL_ADMINISTRATION")
            End If
            Return smICON_PERSONNEL_ADMINISTRATION
        End Get
    End Property

    ''' <summary>
    ''' Store numbers 677 to 699 follow on from 676 at ICON_PERSONNEL_ADMINISTRATION. The one
    ''' exception is ICON_TIF, which sits at the 694 position but returns TLB_WAD_IMAGE.
    ''' </summary>
    Public Shared ReadOnly Property ICON_PDF() As Integer
        Get
            If (smICON_PDF) = -1 Then
                ' 677 = 598 + 79, the eightieth position in the block.
                smICON_PDF = BExImageServices.SAPLoadIconIfNeededReturningIndex(677, "ICON_PDF")
            End If
            Return smICON_PDF
        End Get
    End Property
    ''' <summary>
    ''' Store number 678, one past ICON_PDF's 677.
    ''' </summary>
    Public Shared ReadOnly Property ICON_BMP() As Integer
        Get
            If (smICON_BMP) = -1 Then
                smICON_BMP = BExImageServices.SAPLoadIconIfNeededReturningIndex(678, "ICON_BMP")
            End If
            Return smICON_BMP
        End Get
    End Property
    ''' <summary>
    ''' Store number 679 = 678 + 1.
    ''' </summary>
    Public Shared ReadOnly Property ICON_FAX_DOC() As Integer
        Get
            If (smICON_FAX_DOC) = -1 Then
                smICON_FAX_DOC = BExImageServices.SAPLoadIconIfNeededReturningIndex(679, "ICON_FAX_DOC")
            End If
            Return smICON_FAX_DOC
        End Get
    End Property
    ''' <summary>
    ''' 680 = 598 + 82, the eighty-third position.
    ''' </summary>
    Public Shared ReadOnly Property ICON_GIF() As Integer
        Get
            If (smICON_GIF) = -1 Then
                smICON_GIF = BExImageServices.SAPLoadIconIfNeededReturningIndex(680, "ICON_GIF")
            End If
            Return smICON_GIF
        End Get
    End Property
    ''' <summary>
    ''' Store number 681, straight after ICON_GIF.
    ''' </summary>
    Public Shared ReadOnly Property ICON_HLP() As Integer
        Get
            If (smICON_HLP) = -1 Then
                smICON_HLP = BExImageServices.SAPLoadIconIfNeededReturningIndex(681, "ICON_HLP")
            End If
            Return smICON_HLP
        End Get
    End Property
    ''' <summary>
    ''' ICON_HTT (682) and ICON_HTM (688) are separate names, six numbers apart, with separate
    ''' fields. Only ICON_HTM can also be reached through ICON_BW_REPORT_SAP.
    ''' </summary>
    Public Shared ReadOnly Property ICON_HTT() As Integer
        Get
            If (smICON_HTT) = -1 Then
                smICON_HTT = BExImageServices.SAPLoadIconIfNeededReturningIndex(682, "ICON_HTT")
            End If
            Return smICON_HTT
        End Get
    End Property
    ''' <summary>
    ''' Store number 683 = 682 + 1.
    ''' </summary>
    Public Shared ReadOnly Property ICON_ITS() As Integer
        Get
            If (smICON_ITS) = -1 Then
                smICON_ITS = BExImageServices.SAPLoadIconIfNeededReturningIndex(683, "ICON_ITS")
            End If
            Return smICON_ITS
        End Get
    End Property
    ''' <summary>
    ''' Store number 684, straight after ICON_ITS.
    ''' </summary>
    Public Shared ReadOnly Property ICON_JPG() As Integer
        Get
            If (smICON_JPG) = -1 Then
                smICON_JPG = BExImageServices.SAPLoadIconIfNeededReturningIndex(684, "ICON_JPG")
            End If
            Return smICON_JPG
        End Get
    End Property
    ''' <summary>
    ''' Store number 685 = 598 + 87.
    ''' </summary>
    Public Shared ReadOnly Property ICON_MSG() As Integer
        Get
            If (smICON_MSG) = -1 Then
                smICON_MSG = BExImageServices.SAPLoadIconIfNeededReturningIndex(685, "ICON_MSG")
            End If
            Return smICON_MSG
        End Get
    End Property
    ''' <summary>
    ''' ICON_XLS (686) and ICON_XLV (687) differ by one letter and one number, and each string must
    ''' name its own property.
    ''' </summary>
    Public Shared ReadOnly Property ICON_XLS() As Integer
        Get
            If (smICON_XLS) = -1 Then
                smICON_XLS = BExImageServices.SAPLoadIconIfNeededReturningIndex(686, "ICON_XLS")
            End If
            Return smICON_XLS
        End Get
    End Property
    Public Shared ReadOnly Property ICON_XLV() As Integer
        Get
            If (smICON_XLV) = -1 Then
                smICON_XLV = BExImageServices.SAPLoadIconIfNeededReturningIndex(687, "ICON_XLV")
            End If
            Return smICON_XLV
        End Get
    End Property
    ''' <summary>
    ''' ICON_BW_REPORT_SAP returns this property as well, so changing the store number 688 or the
    ''' name string here changes both icons.
    ''' </summary>
    Public Shared ReadOnly Property ICON_HTM() As Integer
        Get
            ' This is the only field in the file that two property names fill. A first read
            ' through ICON_BW_REPORT_SAP arrives here with smICON_HTM at -1 and stores the index
            ' for 688.
            If (smICON_HTM) = -1 Then
                ' Worked example: the first read of either ICON_HTM or ICON_BW_REPORT_SAP stores
                ' the index for 688 in smICON_HTM. Every later read of either name returns that
                ' stored value without another service call.
                smICON_HTM = BExImageServices.SAPLoadIconIfNeededReturningIndex(688, "ICON_HTM")
            End If
            ' This value is also what ICON_BW_REPORT_SAP returns, so a -1 result here reaches
            ' callers of both names.
            Return smICON_HTM
        End Get
    End Property
    Public Shared ReadOnly Property ICON_PPT() As Integer
        Get
            If (smICON_PPT) = -1 Then
                ' 689 = 688 + 1, the first number after the one shared through ICON_BW_REPORT_SAP.
                smICON_PPT = BExImageServices.SAPLoadIconIfNeededReturningIndex(689, "ICON_PPT")
            End If
            Return smICON_PPT
        End Get
    End Property
    ''' <summary>
    ''' 690 and 691 go to ICON_DOT and ICON_DOC, whose names differ by one letter, so each literal
    ''' must stay with its own number.
    ''' </summary>
    Public Shared ReadOnly Property ICON_DOT() As Integer
        Get
            If (smICON_DOT) = -1 Then
                smICON_DOT = BExImageServices.SAPLoadIconIfNeededReturningIndex(690, "ICON_DOT")
            End If
            Return smICON_DOT
        End Get
    End Property
    Public Shared ReadOnly Property ICON_DOC() As Integer
        Get
            If (smICON_DOC) = -1 Then
                smICON_DOC = BExImageServices.SAPLoadIconIfNeededReturningIndex(691, "ICON_DOC")
            End If
            Return smICON_DOC
        End Get
    End Property
    ''' <summary>
    ''' Store number 692, straight after ICON_DOC.
    ''' </summary>
    Public Shared ReadOnly Property ICON_EML() As Integer
        Get
            If (smICON_EML) = -1 Then
                smICON_EML = BExImageServices.SAPLoadIconIfNeededReturningIndex(692, "ICON_EML")
            End If
            Return smICON_EML
        End Get
    End Property
    ''' <summary>
    ''' 693 is the last number loaded before position 694, which ICON_TIF fills by returning
    ''' TLB_WAD_IMAGE.
    ''' </summary>
    Public Shared ReadOnly Property ICON_RTF() As Integer
        Get
            If (smICON_RTF) = -1 Then
                smICON_RTF = BExImageServices.SAPLoadIconIfNeededReturningIndex(693, "ICON_RTF")
            End If
            Return smICON_RTF
        End Get
    End Property
    ''' <summary>
    ''' Reading this property makes no service call here. Any cost or -1 result comes from
    ''' TLB_WAD_IMAGE, and editing that property changes what this one returns.
    ''' </summary>
    Public Shared ReadOnly Property ICON_TIF() As Integer
        Get
            ' This property shares the index of TLB_WAD_IMAGE and keeps no field of its own, so it
            ' shows whatever image that property returns. The store numbering jumps from 693 to
            ' 695 at this point.
            Return TLB_WAD_IMAGE
        End Get
    End Property
    ''' <summary>
    ''' 695 = 598 + 97. Ninety-five of the ninety-eight positions up to here load their own index,
    ''' and the other three are 600, 637 and 694.
    ''' </summary>
    Public Shared ReadOnly Property ICON_WRI() As Integer
        Get
            If (smICON_WRI) = -1 Then
                ' At 695 the numbering resumes after the 694 position that ICON_TIF covers by
                ' returning TLB_WAD_IMAGE.
                smICON_WRI = BExImageServices.SAPLoadIconIfNeededReturningIndex(695, "ICON_WRI")
            End If
            Return smICON_WRI
        End Get
    End Property
    ''' <summary>
    ''' Store number 696, one past ICON_WRI's 695.
    ''' </summary>
    Public Shared ReadOnly Property ICON_LWP() As Integer
        Get
            If (smICON_LWP) = -1 Then
                smICON_LWP = BExImageServices.SAPLoadIconIfNeededReturningIndex(696, "ICON_LWP")
            End If
            Return smICON_LWP
        End Get
    End Property
    ''' <summary>
    ''' Store number 697 = 696 + 1.
    ''' </summary>
    Public Shared ReadOnly Property ICON_LOTUS() As Integer
        Get
            If (smICON_LOTUS) = -1 Then
                smICON_LOTUS = BExImageServices.SAPLoadIconIfNeededReturningIndex(697, "ICON_LOTUS")
            End If
            Return smICON_LOTUS
        End Get
    End Property
    ''' <summary>
    ''' 698 = 699 - 1, the second-to-last number in the block.
    ''' </summary>
    Public Shared ReadOnly Property ICON_VSD() As Integer
        Get
            If (smICON_VSD) = -1 Then
                smICON_VSD = BExImageServices.SAPLoadIconIfNeededReturningIndex(698, "ICON_VSD")
            End If
            Return smICON_VSD
        End Get
    End Property
    ''' <summary>
    ''' Last property in the block. It covers 102 positions from 598 to 699, of which 99 call the
    ''' image service and 3 return another property.
    ''' </summary>
    Public Shared ReadOnly Property ICON_DEFAULT_WINDOWS() As Integer
        Get
            If (smICON_DEFAULT_WINDOWS) = -1 Then
                ' 699 is the highest store number requested in this block. Any entry added after
                ' this one continues the sequence at 700.
                smICON_DEFAULT_WINDOWS = BExImageServices.SAPLoadIconIfNeededReturningIndex(699, "ICON_DEFAULT_WINDOWS")
            End If
            ' The Return is the same whether or not a load just ran, so a -1 result for 699
            ' reaches the caller as -1 and is requested again on the next read.
            Return smICON_DEFAULT_WINDOWS
        End Get
    End Property
#End Region
End Class
