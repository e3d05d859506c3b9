' Gives each icon in the 700 to 790 range a lazily loaded image index that callers read as a
' shared property. Each property except ICON_OPEN keeps its own shared field, where -1 means not
' loaded yet. On the first read with -1 in the field, the getter calls
' BExImageServices.SAPLoadIconIfNeededReturningIndex with a fixed number and the icon's name,
' stores the Integer it returns, and hands that Integer back. Later reads skip the call and return
' the stored value. ICON_OPEN has no field and no load call of its own; it forwards to
' TLB_STD_OPEN.
Imports System.ComponentModel

Partial Public Class BExIcons
  ''''''''''''''''''''
  '' Image Indices ''
  ''''''''''''''''''''

  Public Shared ReadOnly Property ICON_DISPLAY_TREE() As Integer
    Get
      ' The field works as a cache, with -1 as its only "not loaded" marker. The getter relies on
      ' the field holding -1 before the first read; any other starting value would be returned as
      ' is, and the loader would never be called for this icon.
      If smICON_DISPLAY_TREE = -1 Then
        ' The loader gets the fixed number 700 and the property's own name as a string literal,
        ' and the Integer it returns replaces the -1. Because the field is Shared, one successful
        ' load serves every caller in the process.
        smICON_DISPLAY_TREE = BExImageServices.SAPLoadIconIfNeededReturningIndex(700, "ICON_DISPLAY_TREE")
      End If
      ' Worked case: the first read finds -1, calls the loader, gets back, say, 12, and stores 12.
      ' A second read finds 12, skips the branch and returns 12 at once, with no further call.
      Return smICON_DISPLAY_TREE
    End Get
  End Property

  ''' <summary>
  ''' Same lazy pattern with number 701. Each property has its own separate field, so reading
  ''' ICON_EXTENDED_SEARCH loads only this icon and leaves every other field here untouched.
  ''' </summary>
  Public Shared ReadOnly Property ICON_EXTENDED_SEARCH() As Integer
    Get
      If smICON_EXTENDED_SEARCH = -1 Then
        ' The number rises by one from the previous property (700 to 701). Most properties in the
        ' file follow that step, so a property's number can be worked out from its place in the
        ' sequence.
        smICON_EXTENDED_SEARCH = BExImageServices.SAPLoadIconIfNeededReturningIndex(701, "ICON_EXTENDED_SEARCH")
      End If
      Return smICON_EXTENDED_SEARCH
    End Get
  End Property

  Public Shared ReadOnly Property ICON_CLOSE_OBJECT() As Integer
    Get
      ' Reading this property has a side effect on the first access only: the loader call.
      ' Evaluating it anywhere, even just to inspect its value, can trigger that call.
      If smICON_CLOSE_OBJECT = -1 Then
        ' Takes number 702. Number 703, which would come next, is not passed to the loader by any
        ' property in this file.
        smICON_CLOSE_OBJECT = BExImageServices.SAPLoadIconIfNeededReturningIndex(702, "ICON_CLOSE_OBJECT")
      End If
      Return smICON_CLOSE_OBJECT
    End Get
  End Property

  ''' <summary>
  ''' Breaks from the pattern: there is no field to check and no call to
  ''' SAPLoadIconIfNeededReturningIndex. The result depends wholly on TLB_STD_OPEN.
  ''' </summary>
  Public Shared ReadOnly Property ICON_OPEN() As Integer
    Get
      ' TLB_STD_OPEN is read again on every access, so any caching or loading for this icon
      ' happens there, not in this getter.
      Return TLB_STD_OPEN
    End Get
  End Property

  Public Shared ReadOnly Property ICON_POLICY() As Integer
    Get
      ' If the loader itself returns -1, the field still reads -1 afterwards, so the next read
      ' calls the loader again. Only a result other than -1 stops the repeat calls.
      If smICON_POLICY = -1 Then
        ' Number 704 resumes the sequence after the gap left by ICON_OPEN.
        smICON_POLICY = BExImageServices.SAPLoadIconIfNeededReturningIndex(704, "ICON_POLICY")
      End If
      Return smICON_POLICY
    End Get
  End Property

  Public Shared ReadOnly Property ICON_PAYMENT() As Integer
    Get
      ' The -1 check is an equality test, so a stored value of 0 or any other number counts as
      ' loaded and is returned unchanged.
      If smICON_PAYMENT = -1 Then
        ' Passes 705 and "ICON_PAYMENT". The string literal matches the property name character
        ' for character.
        smICON_PAYMENT = BExImageServices.SAPLoadIconIfNeededReturningIndex(705, "ICON_PAYMENT")
      End If
      Return smICON_PAYMENT
    End Get
  End Property

  Public Shared ReadOnly Property ICON_CATASTROPHE() As Integer
    Get
      ' Number 706. Nothing in this file writes -1 back into a field, so once an icon is loaded
      ' its value lasts for as long as the shared state does.
      If smICON_CATASTROPHE = -1 Then
        smICON_CATASTROPHE = BExImageServices.SAPLoadIconIfNeededReturningIndex(706, "ICON_CATASTROPHE")
      End If
      Return smICON_CATASTROPHE
    End Get
  End Property

  Public Shared ReadOnly Property ICON_AGGREGATE() As Integer
    Get
      ' The cached value comes back as a plain Integer. Callers get the stored value itself, so
      ' changing what they received has no effect on the field.
      If smICON_AGGREGATE = -1 Then
        ' Number 707, six steps after 701 with no gap in between.
        smICON_AGGREGATE = BExImageServices.SAPLoadIconIfNeededReturningIndex(707, "ICON_AGGREGATE")
      End If
      Return smICON_AGGREGATE
    End Get
  End Property

  Public Shared ReadOnly Property ICON_SUBCLAIM_PERSONAL_INJURY() As Integer
    Get
      ' The name literal here is a separate value from the property name. Renaming the property
      ' leaves the literal as it was unless it is edited too.
      If smICON_SUBCLAIM_PERSONAL_INJURY = -1 Then
        ' Passes 708. This starts a run of claim-related properties that ends at 716.
        smICON_SUBCLAIM_PERSONAL_INJURY = BExImageServices.SAPLoadIconIfNeededReturningIndex(708, "ICON_SUBCLAIM_PERSONAL_INJURY")
      End If
      Return smICON_SUBCLAIM_PERSONAL_INJURY
    End Get
  End Property

  Public Shared ReadOnly Property ICON_SUB_INTELLECTUAL_PROPERTY() As Integer
    Get
      ' Both the property name and the literal keep the form ICON_SUB_INTELLECTUAL_PROPERTY and
      ' match each other exactly.
      If smICON_SUB_INTELLECTUAL_PROPERTY = -1 Then
        ' Number 709 fits the one-step rule: it is ninth after 700 once ICON_OPEN's unused 703 is
        ' counted as a skipped step.
        smICON_SUB_INTELLECTUAL_PROPERTY = BExImageServices.SAPLoadIconIfNeededReturningIndex(709, "ICON_SUB_INTELLECTUAL_PROPERTY")
      End If
      Return smICON_SUB_INTELLECTUAL_PROPERTY
    End Get
  End Property

  Public Shared ReadOnly Property ICON_SUBCLAIM_VEHICLE() As Integer
    Get
      If smICON_SUBCLAIM_VEHICLE = -1 Then
        ' Number 710, and the literal is "ICON_SUBCLAIM_VEHICLE". This pairing of number and name
        ' is what every property in the run passes.
        smICON_SUBCLAIM_VEHICLE = BExImageServices.SAPLoadIconIfNeededReturningIndex(710, "ICON_SUBCLAIM_VEHICLE")
      End If
      Return smICON_SUBCLAIM_VEHICLE
    End Get
  End Property

  Public Shared ReadOnly Property ICON_SUB_PERSONAL_PROPERTY() As Integer
    Get
      If smICON_SUB_PERSONAL_PROPERTY = -1 Then
        ' Number 711. The field name is the property name with an sm prefix, which keeps each
        ' field tied to exactly one getter.
        smICON_SUB_PERSONAL_PROPERTY = BExImageServices.SAPLoadIconIfNeededReturningIndex(711, "ICON_SUB_PERSONAL_PROPERTY")
      End If
      Return smICON_SUB_PERSONAL_PROPERTY
    End Get
  End Property

  Public Shared ReadOnly Property ICON_SUBCLAIM_BUILDING() As Integer
    Get
      If smICON_SUBCLAIM_BUILDING = -1 Then
        ' Number 712. As in every loading getter here, the field is read again on return rather
        ' than the loader result being returned directly, so both paths end at the same return.
        smICON_SUBCLAIM_BUILDING = BExImageServices.SAPLoadIconIfNeededReturningIndex(712, "ICON_SUBCLAIM_BUILDING")
      End If
      Return smICON_SUBCLAIM_BUILDING
    End Get
  End Property

  Public Shared ReadOnly Property ICON_SUB_BODILY_INJURY_TREAT() As Integer
    Get
      If smICON_SUB_BODILY_INJURY_TREAT = -1 Then
        ' Number 713 with the literal "ICON_SUB_BODILY_INJURY_TREAT", spelled the same as the
        ' property.
        smICON_SUB_BODILY_INJURY_TREAT = BExImageServices.SAPLoadIconIfNeededReturningIndex(713, "ICON_SUB_BODILY_INJURY_TREAT")
      End If
      Return smICON_SUB_BODILY_INJURY_TREAT
    End Get
  End Property

  Public Shared ReadOnly Property ICON_SUBCLAIM_BODILY_INJURY() As Integer
    Get
      If smICON_SUBCLAIM_BODILY_INJURY = -1 Then
        ' Number 714. ICON_SUBCLAIM_BODILY_INJURY and ICON_SUB_BODILY_INJURY_TREAT have different
        ' fields and numbers, so each loads separately even though the names overlap.
        smICON_SUBCLAIM_BODILY_INJURY = BExImageServices.SAPLoadIconIfNeededReturningIndex(714, "ICON_SUBCLAIM_BODILY_INJURY")
      End If
      Return smICON_SUBCLAIM_BODILY_INJURY
    End Get
  End Property

  Public Shared ReadOnly Property ICON_SUB_ENVRONMENTAL_SITE() As Integer
    Get
      ' The property and its field use the spelling ENVRONMENTAL exactly as written, and the
      ' literal on the next line matches it.
      If smICON_SUB_ENVRONMENTAL_SITE = -1 Then
        ' Passes 715 and "ICON_SUB_ENVRONMENTAL_SITE". The literal and the property name currently
        ' match letter for letter.
        smICON_SUB_ENVRONMENTAL_SITE = BExImageServices.SAPLoadIconIfNeededReturningIndex(715, "ICON_SUB_ENVRONMENTAL_SITE")
      End If
      Return smICON_SUB_ENVRONMENTAL_SITE
    End Get
  End Property

  Public Shared ReadOnly Property ICON_SUB_FINANCIAL_IMPAIRMENT() As Integer
    Get
      If smICON_SUB_FINANCIAL_IMPAIRMENT = -1 Then
        ' Number 716 closes the run of properties that began at 708.
        smICON_SUB_FINANCIAL_IMPAIRMENT = BExImageServices.SAPLoadIconIfNeededReturningIndex(716, "ICON_SUB_FINANCIAL_IMPAIRMENT")
      End If
      Return smICON_SUB_FINANCIAL_IMPAIRMENT
    End Get
  End Property

  Public Shared ReadOnly Property ICON_BW_PROCESS() As Integer
    Get
      If smICON_BW_PROCESS = -1 Then
        ' Numbers 717 to 720 cover ICON_BW_PROCESS, ICON_BW_SIMULATE and their two cancel forms,
        ' in that order.
        smICON_BW_PROCESS = BExImageServices.SAPLoadIconIfNeededReturningIndex(717, "ICON_BW_PROCESS")
      End If
      Return smICON_BW_PROCESS
    End Get
  End Property

  Public Shared ReadOnly Property ICON_BW_SIMULATE() As Integer
    Get
      If smICON_BW_SIMULATE = -1 Then
        ' Number 718. Loading ICON_BW_SIMULATE does not load ICON_BW_SIMULATE_CANCEL; each one
        ' waits for its own first read.
        smICON_BW_SIMULATE = BExImageServices.SAPLoadIconIfNeededReturningIndex(718, "ICON_BW_SIMULATE")
      End If
      Return smICON_BW_SIMULATE
    End Get
  End Property

  Public Shared ReadOnly Property ICON_BW_PROCESS_CANCEL() As Integer
    Get
      If smICON_BW_PROCESS_CANCEL = -1 Then
        smICON_BW_PROCESS_CANCEL = BExImageServices.SAPLoadIconIfNeededReturningIndex(719, "ICON_BW_PROCESS_CANCEL")
      End If
      Return smICON_BW_PROCESS_CANCEL
    End Get
  End Property

  Public Shared ReadOnly Property ICON_BW_SIMULATE_CANCEL() As Integer
    Get
      If smICON_BW_SIMULATE_CANCEL = -1 Then
        ' Number 720 belongs to ICON_BW_SIMULATE_CANCEL. The plain process-cancel icon took 719
        ' just before it.
        smICON_BW_SIMULATE_CANCEL = BExImageServices.SAPLoadIconIfNeededReturningIndex(720, "ICON_BW_SIMULATE_CANCEL")
      End If
      Return smICON_BW_SIMULATE_CANCEL
    End Get
  End Property

  Public Shared ReadOnly Property ICON_DATA_AREA_EXPAND() As Integer
    Get
      If smICON_DATA_AREA_EXPAND = -1 Then
        ' Numbers 721 and 722 pair the expand and collapse icons. Each keeps its own cached index.
        smICON_DATA_AREA_EXPAND = BExImageServices.SAPLoadIconIfNeededReturningIndex(721, "ICON_DATA_AREA_EXPAND")
      End If
      Return smICON_DATA_AREA_EXPAND
    End Get
  End Property

  Public Shared ReadOnly Property ICON_DATA_AREA_COLLAPSE() As Integer
    Get
      If smICON_DATA_AREA_COLLAPSE = -1 Then
        smICON_DATA_AREA_COLLAPSE = BExImageServices.SAPLoadIconIfNeededReturningIndex(722, "ICON_DATA_AREA_COLLAPSE")
      End If
      Return smICON_DATA_AREA_COLLAPSE
    End Get
  End Property

  Public Shared ReadOnly Property ICON_SCRAP() As Integer
    Get
      If smICON_SCRAP = -1 Then
        ' Number 723, the twenty-third step from 700.
        smICON_SCRAP = BExImageServices.SAPLoadIconIfNeededReturningIndex(723, "ICON_SCRAP")
      End If
      Return smICON_SCRAP
    End Get
  End Property

  Public Shared ReadOnly Property ICON_IMPORT_ALL_REQUESTS() As Integer
    Get
      If smICON_IMPORT_ALL_REQUESTS = -1 Then
        ' Numbers 724 and 725 go to the two import icons, so their stored values come from two
        ' independent loader calls.
        smICON_IMPORT_ALL_REQUESTS = BExImageServices.SAPLoadIconIfNeededReturningIndex(724, "ICON_IMPORT_ALL_REQUESTS")
      End If
      Return smICON_IMPORT_ALL_REQUESTS
    End Get
  End Property

  Public Shared ReadOnly Property ICON_IMPORT_TRANSPORT_REQUEST() As Integer
    Get
      If smICON_IMPORT_TRANSPORT_REQUEST = -1 Then
        smICON_IMPORT_TRANSPORT_REQUEST = BExImageServices.SAPLoadIconIfNeededReturningIndex(725, "ICON_IMPORT_TRANSPORT_REQUEST")
      End If
      Return smICON_IMPORT_TRANSPORT_REQUEST
    End Get
  End Property

  Public Shared ReadOnly Property ICON_TOGGLE_DISPLAY() As Integer
    Get
      If smICON_TOGGLE_DISPLAY = -1 Then
        ' Number 726. The toggle icons at 726 and 727 are loaded independently of each other.
        smICON_TOGGLE_DISPLAY = BExImageServices.SAPLoadIconIfNeededReturningIndex(726, "ICON_TOGGLE_DISPLAY")
      End If
      Return smICON_TOGGLE_DISPLAY
    End Get
  End Property

  Public Shared ReadOnly Property ICON_TOGGLE_FUNCTION() As Integer
    Get
      If smICON_TOGGLE_FUNCTION = -1 Then
        smICON_TOGGLE_FUNCTION = BExImageServices.SAPLoadIconIfNeededReturningIndex(727, "ICON_TOGGLE_FUNCTION")
      End If
      Return smICON_TOGGLE_FUNCTION
    End Get
  End Property

  Public Shared ReadOnly Property ICON_PERSONAL_SETTINGS() As Integer
    Get
      If smICON_PERSONAL_SETTINGS = -1 Then
        smICON_PERSONAL_SETTINGS = BExImageServices.SAPLoadIconIfNeededReturningIndex(728, "ICON_PERSONAL_SETTINGS")
      End If
      Return smICON_PERSONAL_SETTINGS
    End Get
  End Property

  Public Shared ReadOnly Property ICON_PROJECT() As Integer
    Get
      If smICON_PROJECT = -1 Then
        ' Number 729. A caller reading several of these properties in a row makes one loader call
        ' for each property still holding -1 and none for the rest.
        smICON_PROJECT = BExImageServices.SAPLoadIconIfNeededReturningIndex(729, "ICON_PROJECT")
      End If
      Return smICON_PROJECT
    End Get
  End Property

  Public Shared ReadOnly Property ICON_INCLUDE_OBJECTS() As Integer
    Get
      If smICON_INCLUDE_OBJECTS = -1 Then
        smICON_INCLUDE_OBJECTS = BExImageServices.SAPLoadIconIfNeededReturningIndex(730, "ICON_INCLUDE_OBJECTS")
      End If
      Return smICON_INCLUDE_OBJECTS
    End Get
  End Property

  Public Shared ReadOnly Property ICON_TRANSFER() As Integer
    Get
      If smICON_TRANSFER = -1 Then
        ' Number 731. The order in which properties are first read has no effect on which number
        ' each passes, since every number is a literal here.
        smICON_TRANSFER = BExImageServices.SAPLoadIconIfNeededReturningIndex(731, "ICON_TRANSFER")
      End If
      Return smICON_TRANSFER
    End Get
  End Property

  Public Shared ReadOnly Property ICON_DISTRIBUTE_CONFIGURATION() As Integer
    Get
      If smICON_DISTRIBUTE_CONFIGURATION = -1 Then
        ' Numbers 732 to 734 go to the three configuration icons in sequence.
        smICON_DISTRIBUTE_CONFIGURATION = BExImageServices.SAPLoadIconIfNeededReturningIndex(732, "ICON_DISTRIBUTE_CONFIGURATION")
      End If
      Return smICON_DISTRIBUTE_CONFIGURATION
    End Get
  End Property

  Public Shared ReadOnly Property ICON_ADJUST_CONFIGURATION() As Integer
    Get
      If smICON_ADJUST_CONFIGURATION = -1 Then
        smICON_ADJUST_CONFIGURATION = BExImageServices.SAPLoadIconIfNeededReturningIndex(733, "ICON_ADJUST_CONFIGURATION")
      End If
      Return smICON_ADJUST_CONFIGURATION
    End Get
  End Property

  Public Shared ReadOnly Property ICON_STANDARD_CONFIGURATION() As Integer
    Get
      If smICON_STANDARD_CONFIGURATION = -1 Then
        smICON_STANDARD_CONFIGURATION = BExImageServices.SAPLoadIconIfNeededReturningIndex(734, "ICON_STANDARD_CONFIGURATION")
      End If
      Return smICON_STANDARD_CONFIGURATION
    End Get
  End Property

  Public Shared ReadOnly Property ICON_MODIFIED_OBJECT() As Integer
    Get
      If smICON_MODIFIED_OBJECT = -1 Then
        ' Number 735. Like every loading getter here, it takes no arguments, so the number and
        ' name cannot be changed by a caller.
        smICON_MODIFIED_OBJECT = BExImageServices.SAPLoadIconIfNeededReturningIndex(735, "ICON_MODIFIED_OBJECT")
      End If
      Return smICON_MODIFIED_OBJECT
    End Get
  End Property

  Public Shared ReadOnly Property ICON_SELECT_WITH_CONDITION() As Integer
    Get
      If smICON_SELECT_WITH_CONDITION = -1 Then
        ' Number 736 with the literal "ICON_SELECT_WITH_CONDITION".
        smICON_SELECT_WITH_CONDITION = BExImageServices.SAPLoadIconIfNeededReturningIndex(736, "ICON_SELECT_WITH_CONDITION")
      End If
      Return smICON_SELECT_WITH_CONDITION
    End Get
  End Property

  Public Shared ReadOnly Property ICON_ADDRESS_LIST() As Integer
    Get
      If smICON_ADDRESS_LIST = -1 Then
        smICON_ADDRESS_LIST = BExImageServices.SAPLoadIconIfNeededReturningIndex(737, "ICON_ADDRESS_LIST")
      End If
      Return smICON_ADDRESS_LIST
    End Get
  End Property

  Public Shared ReadOnly Property ICON_APPOINTMENT_COMPARISON() As Integer
    Get
      If smICON_APPOINTMENT_COMPARISON = -1 Then
        smICON_APPOINTMENT_COMPARISON = BExImageServices.SAPLoadIconIfNeededReturningIndex(738, "ICON_APPOINTMENT_COMPARISON")
      End If
      Return smICON_APPOINTMENT_COMPARISON
    End Get
  End Property

  Public Shared ReadOnly Property ICON_BUSINESS_PARTNER_MASTER_D() As Integer
    Get
      ' The property name ICON_BUSINESS_PARTNER_MASTER_D is used as it stands. The literal on the
      ' next line repeats that exact form.
      If smICON_BUSINESS_PARTNER_MASTER_D = -1 Then
        ' Passes 739 and "ICON_BUSINESS_PARTNER_MASTER_D".
        smICON_BUSINESS_PARTNER_MASTER_D = BExImageServices.SAPLoadIconIfNeededReturningIndex(739, "ICON_BUSINESS_PARTNER_MASTER_D")
      End If
      Return smICON_BUSINESS_PARTNER_MASTER_D
    End Get
  End Property

  Public Shared ReadOnly Property ICON_INCOMPLETION_LOG() As Integer
    Get
      If smICON_INCOMPLETION_LOG = -1 Then
        smICON_INCOMPLETION_LOG = BExImageServices.SAPLoadIconIfNeededReturningIndex(740, "ICON_INCOMPLETION_LOG")
      End If
      Return smICON_INCOMPLETION_LOG
    End Get
  End Property

  Public Shared ReadOnly Property ICON_MESSAGE() As Integer
    Get
      If smICON_MESSAGE = -1 Then
        ' Number 741. Numbers 741 to 744 cover four communication-related icons, each cached on
        ' its own.
        smICON_MESSAGE = BExImageServices.SAPLoadIconIfNeededReturningIndex(741, "ICON_MESSAGE")
      End If
      Return smICON_MESSAGE
    End Get
  End Property

  Public Shared ReadOnly Property ICON_TELEPHONE_CALL() As Integer
    Get
      If smICON_TELEPHONE_CALL = -1 Then
        smICON_TELEPHONE_CALL = BExImageServices.SAPLoadIconIfNeededReturningIndex(742, "ICON_TELEPHONE_CALL")
      End If
      Return smICON_TELEPHONE_CALL
    End Get
  End Property

  Public Shared ReadOnly Property ICON_VISIT() As Integer
    Get
      If smICON_VISIT = -1 Then
        smICON_VISIT = BExImageServices.SAPLoadIconIfNeededReturningIndex(743, "ICON_VISIT")
      End If
      Return smICON_VISIT
    End Get
  End Property

  Public Shared ReadOnly Property ICON_LETTER() As Integer
    Get
      If smICON_LETTER = -1 Then
        ' Number 744, the last of those four.
        smICON_LETTER = BExImageServices.SAPLoadIconIfNeededReturningIndex(744, "ICON_LETTER")
      End If
      Return smICON_LETTER
    End Get
  End Property

  Public Shared ReadOnly Property ICON_OPERATOR() As Integer
    Get
      If smICON_OPERATOR = -1 Then
        smICON_OPERATOR = BExImageServices.SAPLoadIconIfNeededReturningIndex(745, "ICON_OPERATOR")
      End If
      Return smICON_OPERATOR
    End Get
  End Property

  Public Shared ReadOnly Property ICON_SYSTEM_ADMINISTRATOR() As Integer
    Get
      If smICON_SYSTEM_ADMINISTRATOR = -1 Then
        smICON_SYSTEM_ADMINISTRATOR = BExImageServices.SAPLoadIconIfNeededReturningIndex(746, "ICON_SYSTEM_ADMINISTRATOR")
      End If
      Return smICON_SYSTEM_ADMINISTRATOR
    End Get
  End Property

  Public Shared ReadOnly Property ICON_SAP() As Integer
    Get
      If smICON_SAP = -1 Then
        ' Number 747 with the literal "ICON_SAP". A short name follows the same pattern as the
        ' longer ones.
        smICON_SAP = BExImageServices.SAPLoadIconIfNeededReturningIndex(747, "ICON_SAP")
      End If
      Return smICON_SAP
    End Get
  End Property

  Public Shared ReadOnly Property ICON_PUBLIC() As Integer
    Get
      If smICON_PUBLIC = -1 Then
        smICON_PUBLIC = BExImageServices.SAPLoadIconIfNeededReturningIndex(748, "ICON_PUBLIC")
      End If
      Return smICON_PUBLIC
    End Get
  End Property

  Public Shared ReadOnly Property ICON_SUMMARIZE() As Integer
    Get
      If smICON_SUMMARIZE = -1 Then
        ' Numbers 749 and 750 belong to ICON_SUMMARIZE and its undo form. Loading one leaves the
        ' other at -1 until it is read.
        smICON_SUMMARIZE = BExImageServices.SAPLoadIconIfNeededReturningIndex(749, "ICON_SUMMARIZE")
      End If
      Return smICON_SUMMARIZE
    End Get
  End Property

  Public Shared ReadOnly Property ICON_SUMMARIZE_UNDO() As Integer
    Get
      If smICON_SUMMARIZE_UNDO = -1 Then
        smICON_SUMMARIZE_UNDO = BExImageServices.SAPLoadIconIfNeededReturningIndex(750, "ICON_SUMMARIZE_UNDO")
      End If
      Return smICON_SUMMARIZE_UNDO
    End Get
  End Property

  Public Shared ReadOnly Property ICON_SUM_RED() As Integer
    Get
      If smICON_SUM_RED = -1 Then
        ' Number 751.
        smICON_SUM_RED = BExImageServices.SAPLoadIconIfNeededReturningIndex(751, "ICON_SUM_RED")
      End If
      Return smICON_SUM_RED
    End Get
  End Property

  Public Shared ReadOnly Property ICON_UNSPECIFIED_ONE() As Integer
    Get
      If smICON_UNSPECIFIED_ONE = -1 Then
        ' Numbers 752 to 756 go to the five ICON_UNSPECIFIED properties in counting order: ONE
        ' gets 752 and FIVE gets 756.
        smICON_UNSPECIFIED_ONE = BExImageServices.SAPLoadIconIfNeededReturningIndex(752, "ICON_UNSPECIFIED_ONE")
      End If
      Return smICON_UNSPECIFIED_ONE
    End Get
  End Property

  Public Shared ReadOnly Property ICON_UNSPECIFIED_TWO() As Integer
    Get
      If smICON_UNSPECIFIED_TWO = -1 Then
        smICON_UNSPECIFIED_TWO = BExImageServices.SAPLoadIconIfNeededReturningIndex(753, "ICON_UNSPECIFIED_TWO")
      End If
      Return smICON_UNSPECIFIED_TWO
    End Get
  End Property

  Public Shared ReadOnly Property ICON_UNSPECIFIED_THREE() As Integer
    Get
      If smICON_UNSPECIFIED_THREE = -1 Then
        smICON_UNSPECIFIED_THREE = BExImageServices.SAPLoadIconIfNeededReturningIndex(754, "ICON_UNSPECIFIED_THREE")
      End If
      Return smICON_UNSPECIFIED_THREE
    End Get
  End Property

  Public Shared ReadOnly Property ICON_UNSPECIFIED_FOUR() As Integer
    Get
      If smICON_UNSPECIFIED_FOUR = -1 Then
        smICON_UNSPECIFIED_FOUR = BExImageServices.SAPLoadIconIfNeededReturningIndex(755, "ICON_UNSPECIFIED_FOUR")
      End If
      Return smICON_UNSPECIFIED_FOUR
    End Get
  End Property

  Public Shared ReadOnly Property ICON_UNSPECIFIED_FIVE() As Integer
    Get
      If smICON_UNSPECIFIED_FIVE = -1 Then
        ' Number 756 closes the ICON_UNSPECIFIED run.
        smICON_UNSPECIFIED_FIVE = BExImageServices.SAPLoadIconIfNeededReturningIndex(756, "ICON_UNSPECIFIED_FIVE")
      End If
      Return smICON_UNSPECIFIED_FIVE
    End Get
  End Property

  Public Shared ReadOnly Property ICON_HR_MANAGER() As Integer
    Get
      If smICON_HR_MANAGER = -1 Then
        smICON_HR_MANAGER = BExImageServices.SAPLoadIconIfNeededReturningIndex(757, "ICON_HR_MANAGER")
      End If
      Return smICON_HR_MANAGER
    End Get
  End Property

  Public Shared ReadOnly Property ICON_TBH() As Integer
    Get
      If smICON_TBH = -1 Then
        ' The property ICON_TBH passes number 758 and the literal "ICON_TBH" as they stand.
        ' ICON_TBH_HOLD follows with 759.
        smICON_TBH = BExImageServices.SAPLoadIconIfNeededReturningIndex(758, "ICON_TBH")
      End If
      Return smICON_TBH
    End Get
  End Property

  Public Shared ReadOnly Property ICON_TBH_HOLD() As Integer
    Get
      If smICON_TBH_HOLD = -1 Then
        smICON_TBH_HOLD = BExImageServices.SAPLoadIconIfNeededReturningIndex(759, "ICON_TBH_HOLD")
      End If
      Return smICON_TBH_HOLD
    End Get
  End Property

  Public Shared ReadOnly Property ICON_NEW_EMPLOYEE() As Integer
    Get
      If smICON_NEW_EMPLOYEE = -1 Then
        ' Numbers 760 to 762 cover the new, incoming and outgoing employee icons in that order.
        smICON_NEW_EMPLOYEE = BExImageServices.SAPLoadIconIfNeededReturningIndex(760, "ICON_NEW_EMPLOYEE")
      End If
      Return smICON_NEW_EMPLOYEE
    End Get
  End Property

  Public Shared ReadOnly Property ICON_INCOMING_EMPLOYEE() As Integer
    Get
      If smICON_INCOMING_EMPLOYEE = -1 Then
        smICON_INCOMING_EMPLOYEE = BExImageServices.SAPLoadIconIfNeededReturningIndex(761, "ICON_INCOMING_EMPLOYEE")
      End If
      Return smICON_INCOMING_EMPLOYEE
    End Get
  End Property

  Public Shared ReadOnly Property ICON_OUTGOING_EMPLOYEE() As Integer
    Get
      If smICON_OUTGOING_EMPLOYEE = -1 Then
        smICON_OUTGOING_EMPLOYEE = BExImageServices.SAPLoadIconIfNeededReturningIndex(762, "ICON_OUTGOING_EMPLOYEE")
      End If
      Return smICON_OUTGOING_EMPLOYEE
    End Get
  End Property

  Public Shared ReadOnly Property ICON_OBSOLETE_POSITION() As Integer
    Get
      If smICON_OBSOLETE_POSITION = -1 Then
        ' Number 763. Numbers 763 to 767 group the position-related icons.
        smICON_OBSOLETE_POSITION = BExImageServices.SAPLoadIconIfNeededReturningIndex(763, "ICON_OBSOLETE_POSITION")
      End If
      Return smICON_OBSOLETE_POSITION
    End Get
  End Property

  Public Shared ReadOnly Property ICON_TERMINATED_POSITION() As Integer
    Get
      If smICON_TERMINATED_POSITION = -1 Then
        smICON_TERMINATED_POSITION = BExImageServices.SAPLoadIconIfNeededReturningIndex(764, "ICON_TERMINATED_POSITION")
      End If
      Return smICON_TERMINATED_POSITION
    End Get
  End Property

  Public Shared ReadOnly Property ICON_SHARED_POSITION() As Integer
    Get
      If smICON_SHARED_POSITION = -1 Then
        smICON_SHARED_POSITION = BExImageServices.SAPLoadIconIfNeededReturningIndex(765, "ICON_SHARED_POSITION")
      End If
      Return smICON_SHARED_POSITION
    End Get
  End Property

  Public Shared ReadOnly Property ICON_OBSOLETE_SHARED_POSITION() As Integer
    Get
      If smICON_OBSOLETE_SHARED_POSITION = -1 Then
        ' Number 766. The shared-position icons have fields separate from the plain position icons
        ' above them.
        smICON_OBSOLETE_SHARED_POSITION = BExImageServices.SAPLoadIconIfNeededReturningIndex(766, "ICON_OBSOLETE_SHARED_POSITION")
      End If
      Return smICON_OBSOLETE_SHARED_POSITION
    End Get
  End Property

  Public Shared ReadOnly Property ICON_TERMINATED_SHARED_POSITIO() As Integer
    Get
      ' The property, its field and the literal all use the form ICON_TERMINATED_SHARED_POSITIO
      ' exactly, and all three match.
      If smICON_TERMINATED_SHARED_POSITIO = -1 Then
        ' Passes 767 with the literal "ICON_TERMINATED_SHARED_POSITIO".
        smICON_TERMINATED_SHARED_POSITIO = BExImageServices.SAPLoadIconIfNeededReturningIndex(767, "ICON_TERMINATED_SHARED_POSITIO")
      End If
      Return smICON_TERMINATED_SHARED_POSITIO
    End Get
  End Property

  Public Shared ReadOnly Property ICON_HR_POSITION() As Integer
    Get
      If smICON_HR_POSITION = -1 Then
        smICON_HR_POSITION = BExImageServices.SAPLoadIconIfNeededReturningIndex(768, "ICON_HR_POSITION")
      End If
      Return smICON_HR_POSITION
    End Get
  End Property

  Public Shared ReadOnly Property ICON_CREATE_POSITION() As Integer
    Get
      If smICON_CREATE_POSITION = -1 Then
        smICON_CREATE_POSITION = BExImageServices.SAPLoadIconIfNeededReturningIndex(769, "ICON_CREATE_POSITION")
      End If
      Return smICON_CREATE_POSITION
    End Get
  End Property

  Public Shared ReadOnly Property ICON_HR_ORG_UNIT() As Integer
    Get
      If smICON_HR_ORG_UNIT = -1 Then
        ' Numbers 770 to 774 go to the org unit icons in declaration order.
        smICON_HR_ORG_UNIT = BExImageServices.SAPLoadIconIfNeededReturningIndex(770, "ICON_HR_ORG_UNIT")
      End If
      Return smICON_HR_ORG_UNIT
    End Get
  End Property

  Public Shared ReadOnly Property ICON_TERMINATED_ORG_UNIT() As Integer
    Get
      If smICON_TERMINATED_ORG_UNIT = -1 Then
        smICON_TERMINATED_ORG_UNIT = BExImageServices.SAPLoadIconIfNeededReturningIndex(771, "ICON_TERMINATED_ORG_UNIT")
      End If
      Return smICON_TERMINATED_ORG_UNIT
    End Get
  End Property

  Public Shared ReadOnly Property ICON_NEW_ORG_UNIT() As Integer
    Get
      If smICON_NEW_ORG_UNIT = -1 Then
        smICON_NEW_ORG_UNIT = BExImageServices.SAPLoadIconIfNeededReturningIndex(772, "ICON_NEW_ORG_UNIT")
      End If
      Return smICON_NEW_ORG_UNIT
    End Get
  End Property

  Public Shared ReadOnly Property ICON_OUTGOING_ORG_UNIT() As Integer
    Get
      If smICON_OUTGOING_ORG_UNIT = -1 Then
        smICON_OUTGOING_ORG_UNIT = BExImageServices.SAPLoadIconIfNeededReturningIndex(773, "ICON_OUTGOING_ORG_UNIT")
      End If
      Return smICON_OUTGOING_ORG_UNIT
    End Get
  End Property

  Public Shared ReadOnly Property ICON_INCOMING_ORG_UNIT() As Integer
    Get
      If smICON_INCOMING_ORG_UNIT = -1 Then
        smICON_INCOMING_ORG_UNIT = BExImageServices.SAPLoadIconIfNeededReturningIndex(774, "ICON_INCOMING_ORG_UNIT")
      End If
      Return smICON_INCOMING_ORG_UNIT
    End Get
  End Property

  Public Shared ReadOnly Property ICON_NEW_TASK() As Integer
    Get
      If smICON_NEW_TASK = -1 Then
        ' Numbers 775 to 778 cover the task icons, and 779 to 782 cover the job icons.
        smICON_NEW_TASK = BExImageServices.SAPLoadIconIfNeededReturningIndex(775, "ICON_NEW_TASK")
      End If
      Return smICON_NEW_TASK
    End Get
  End Property

  Public Shared ReadOnly Property ICON_TERMINATED_TASK() As Integer
    Get
      If smICON_TERMINATED_TASK = -1 Then
        smICON_TERMINATED_TASK = BExImageServices.SAPLoadIconIfNeededReturningIndex(776, "ICON_TERMINATED_TASK")
      End If
      Return smICON_TERMINATED_TASK
    End Get
  End Property

  Public Shared ReadOnly Property ICON_OUTGOING_TASK() As Integer
    Get
      If smICON_OUTGOING_TASK = -1 Then
        smICON_OUTGOING_TASK = BExImageServices.SAPLoadIconIfNeededReturningIndex(777, "ICON_OUTGOING_TASK")
      End If
      Return smICON_OUTGOING_TASK
    End Get
  End Property

  Public Shared ReadOnly Property ICON_INCOMING_TASK() As Integer
    Get
      If smICON_INCOMING_TASK = -1 Then
        smICON_INCOMING_TASK = BExImageServices.SAPLoadIconIfNeededReturningIndex(778, "ICON_INCOMING_TASK")
      End If
      Return smICON_INCOMING_TASK
    End Get
  End Property

  Public Shared ReadOnly Property ICON_OUTGOING_JOB() As Integer
    Get
      If smICON_OUTGOING_JOB = -1 Then
        ' Number 779. Outgoing comes before incoming here, reversing the order used for the org
        ' unit icons.
        smICON_OUTGOING_JOB = BExImageServices.SAPLoadIconIfNeededReturningIndex(779, "ICON_OUTGOING_JOB")
      End If
      Return smICON_OUTGOING_JOB
    End Get
  End Property

  Public Shared ReadOnly Property ICON_INCOMING_JOB() As Integer
    Get
      If smICON_INCOMING_JOB = -1 Then
        smICON_INCOMING_JOB = BExImageServices.SAPLoadIconIfNeededReturningIndex(780, "ICON_INCOMING_JOB")
      End If
      Return smICON_INCOMING_JOB
    End Get
  End Property

  Public Shared ReadOnly Property ICON_NEW_JOB() As Integer
    Get
      If smICON_NEW_JOB = -1 Then
        smICON_NEW_JOB = BExImageServices.SAPLoadIconIfNeededReturningIndex(781, "ICON_NEW_JOB")
      End If
      Return smICON_NEW_JOB
    End Get
  End Property

  Public Shared ReadOnly Property ICON_TERMINATED_JOB() As Integer
    Get
      If smICON_TERMINATED_JOB = -1 Then
        smICON_TERMINATED_JOB = BExImageServices.SAPLoadIconIfNeededReturningIndex(782, "ICON_TERMINATED_JOB")
      End If
      Return smICON_TERMINATED_JOB
    End Get
  End Property

  Public Shared ReadOnly Property ICON_INCOMING_OBJECT() As Integer
    Get
      If smICON_INCOMING_OBJECT = -1 Then
        ' Numbers 783 and 784 go to the incoming and outgoing object icons.
        smICON_INCOMING_OBJECT = BExImageServices.SAPLoadIconIfNeededReturningIndex(783, "ICON_INCOMING_OBJECT")
      End If
      Return smICON_INCOMING_OBJECT
    End Get
  End Property

  Public Shared ReadOnly Property ICON_OUTGOING_OBJECT() As Integer
    Get
      If smICON_OUTGOING_OBJECT = -1 Then
        smICON_OUTGOING_OBJECT = BExImageServices.SAPLoadIconIfNeededReturningIndex(784, "ICON_OUTGOING_OBJECT")
      End If
      Return smICON_OUTGOING_OBJECT
    End Get
  End Property

  Public Shared ReadOnly Property ICON_WS_START_WHSE_PROC_BACKGR() As Integer
    Get
      If smICON_WS_START_WHSE_PROC_BACKGR = -1 Then
        ' The name ICON_WS_START_WHSE_PROC_BACKGR is kept as it stands in the property, the field
        ' and the literal. It takes 785, and the FOREGR form takes 786.
        smICON_WS_START_WHSE_PROC_BACKGR = BExImageServices.SAPLoadIconIfNeededReturningIndex(785, "ICON_WS_START_WHSE_PROC_BACKGR")
      End If
      Return smICON_WS_START_WHSE_PROC_BACKGR
    End Get
  End Property

  Public Shared ReadOnly Property ICON_WS_START_WHSE_PROC_FOREGR() As Integer
    Get
      If smICON_WS_START_WHSE_PROC_FOREGR = -1 Then
        smICON_WS_START_WHSE_PROC_FOREGR = BExImageServices.SAPLoadIconIfNeededReturningIndex(786, "ICON_WS_START_WHSE_PROC_FOREGR")
      End If
      Return smICON_WS_START_WHSE_PROC_FOREGR
    End Get
  End Property

  Public Shared ReadOnly Property ICON_WS_CONFIRM_WHSE_PROC_BACK() As Integer
    Get
      If smICON_WS_CONFIRM_WHSE_PROC_BACK = -1 Then
        ' Numbers 787 and 788 go to the two confirm variants, BACK before FORE.
        smICON_WS_CONFIRM_WHSE_PROC_BACK = BExImageServices.SAPLoadIconIfNeededReturningIndex(787, "ICON_WS_CONFIRM_WHSE_PROC_BACK")
      End If
      Return smICON_WS_CONFIRM_WHSE_PROC_BACK
    End Get
  End Property

  Public Shared ReadOnly Property ICON_WS_CONFIRM_WHSE_PROC_FORE() As Integer
    Get
      If smICON_WS_CONFIRM_WHSE_PROC_FORE = -1 Then
        smICON_WS_CONFIRM_WHSE_PROC_FORE = BExImageServices.SAPLoadIconIfNeededReturningIndex(788, "ICON_WS_CONFIRM_WHSE_PROC_FORE")
      End If
      Return smICON_WS_CONFIRM_WHSE_PROC_FORE
    End Get
  End Property

  Public Shared ReadOnly Property ICON_HOLD() As Integer
    Get
      If smICON_HOLD = -1 Then
        ' Number 789 belongs to ICON_HOLD. ICON_HOLD_UNDO follows with 790.
        smICON_HOLD = BExImageServices.SAPLoadIconIfNeededReturningIndex(789, "ICON_HOLD")
      End If
      Return smICON_HOLD
    End Get
  End Property

  Public Shared ReadOnly Property ICON_HOLD_UNDO() As Integer
    Get
      If smICON_HOLD_UNDO = -1 Then
        ' Number 790 is the highest number passed to the loader in this file.
        smICON_HOLD_UNDO = BExImageServices.SAPLoadIconIfNeededReturningIndex(790, "ICON_HOLD_UNDO")
      End If
      ' As with every cached getter above, this returns -1 only if the loader itself returned -1.
      ' In that case the next read calls the loader again.
      Return smICON_HOLD_UNDO
    End Get
  End Property
End Class
