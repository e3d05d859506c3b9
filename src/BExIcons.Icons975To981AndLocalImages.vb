Option Strict Off
Option Explicit On

Imports System.Drawing
Imports System.Drawing.Image
Imports System.Windows.Forms
Imports Microsoft.Win32

Partial Public Class BExIcons

#Region "icon_nr"

    ''' <summary>
    ''' Shared ICON_ pattern: a cached value of -1 means "not loaded yet". The first read loads the
    ''' icon and stores the returned index, and later reads return the cached value without loading
    ''' again. The backing field must start at -1, or the getter returns whatever value the field
    ''' holds without ever loading.
    ''' </summary>
    Public Shared ReadOnly Property ICON_BW_WEB_REPORT() As Integer
        Get
            ' Only -1 counts as not loaded. If SAPLoadIconIfNeededReturningIndex itself returns
            ' -1, the field stays at -1 and the next read calls it again. Any other value, 0
            ' included, is kept, and the call is not made again.
            If smICON_BW_WEB_REPORT = -1 Then
                ' Loads through SAPLoadIconIfNeededReturningIndex. The TLB_, QDV_, MISC_, RD_ and
                ' WAD_ entries further down load through AddLocalBExImage instead.
                smICON_BW_WEB_REPORT = BExImageServices.SAPLoadIconIfNeededReturningIndex(975, "ICON_BW_WEB_REPORT")
            End If
            ' No code in this file writes smICON_BW_WEB_REPORT outside the If above, so once it is
            ' set, every later read returns the same number without touching BExImageServices.
            Return smICON_BW_WEB_REPORT
        End Get
    End Property

    ''' <summary>
    ''' Has no cache of its own and reads TLB_WAD_XHTML, so both properties return the same image
    ''' index. Recolouring that index with RepaintColor changes the icon shown for both.
    ''' </summary>
    Public Shared ReadOnly Property ICON_XML_DOC() As Integer
        Get
            ' The first read of either ICON_XML_DOC or TLB_WAD_XHTML runs the TLB_WAD_XHTML
            ' getter, which calls AddLocalBExImage(62, "TLB_WAD_XHTML") while smTLB_WAD_XHTML is
            ' -1. Whichever property is read second finds the field set and makes no further call.
            Return TLB_WAD_XHTML
        End Get
    End Property

    ''' <summary>
    ''' Same lazy-load shape as ICON_BW_WEB_REPORT, with its own field and the argument 977. The
    ''' ICON_ getters in this file pass 975 and 977 to 981, each paired with a string equal to its
    ''' own property name.
    ''' </summary>
    Public Shared ReadOnly Property ICON_DROPDOWNLIST() As Integer
        Get
            ' Worked case: on the first read the field holds -1, so the block runs. If the load
            ' returns 12, the field becomes 12, and the second read skips the block and returns 12
            ' without loading.
            If smICON_DROPDOWNLIST = -1 Then
                ' Copying this getter for a new icon means changing the number, the string and all
                ' three references to the field together. One stale field name would tie the new
                ' property to another icon's cache.
                smICON_DROPDOWNLIST = BExImageServices.SAPLoadIconIfNeededReturningIndex(977, "ICON_DROPDOWNLIST")
            End If
            ' The field is returned even when the load has just left it at -1, so a caller may
            ' receive -1 here if the load returned -1.
            Return smICON_DROPDOWNLIST
        End Get
    End Property

    ''' <summary>
    ''' The number 978 is only an argument to the load. What this property hands out is the index
    ''' the call returns, and this getter never compares that index with 978.
    ''' </summary>
    Public Shared ReadOnly Property ICON_RADIOBUTTON() As Integer
        Get
            If smICON_RADIOBUTTON = -1 Then
                smICON_RADIOBUTTON = BExImageServices.SAPLoadIconIfNeededReturningIndex(978, "ICON_RADIOBUTTON")
            End If
            Return smICON_RADIOBUTTON
        End Get
    End Property

    ''' <summary>
    ''' Reading this property loads the icon when smICON_CHECKBOX is -1. Code that only wants to
    ''' know whether the icon has been loaded has to test the field, not read the property.
    ''' </summary>
    Public Shared ReadOnly Property ICON_CHECKBOX() As Integer
        Get
            If smICON_CHECKBOX = -1 Then
                ' If this load throws, the assignment does not happen, so the field stays at -1
                ' and the next read tries the load again.
                smICON_CHECKBOX = BExImageServices.SAPLoadIconIfNeededReturningIndex(979, "ICON_CHECKBOX")
            End If
            Return smICON_CHECKBOX
        End Get
    End Property

    Public Shared ReadOnly Property ICON_GEO_CHARACTERISTIC() As Integer
        Get
            If smICON_GEO_CHARACTERISTIC = -1 Then
                smICON_GEO_CHARACTERISTIC = BExImageServices.SAPLoadIconIfNeededReturningIndex(980, "ICON_GEO_CHARACTERISTIC")
            End If
            Return smICON_GEO_CHARACTERISTIC
        End Get
    End Property

    ''' <summary>
    ''' ICON_GEO_CHARACTERISTIC (980) and ICON_GEO_CHARACTERISTIC_INA (981) use separate fields, so
    ''' they load and cache independently, and reading one never loads the other.
    ''' </summary>
    Public Shared ReadOnly Property ICON_GEO_CHARACTERISTIC_INA() As Integer
        Get
            If smICON_GEO_CHARACTERISTIC_INA = -1 Then
                smICON_GEO_CHARACTERISTIC_INA = BExImageServices.SAPLoadIconIfNeededReturningIndex(981, "ICON_GEO_CHARACTERISTIC_INA")
            End If
            Return smICON_GEO_CHARACTERISTIC_INA
        End Get
    End Property

    ''' <summary>
    ''' Shared pattern for AddLocalBExImage entries: a cached value of -1 triggers the load on first
    ''' read. After that the stored index is returned. A new entry needs its own backing field,
    ''' tested and assigned inside its own getter. Sharing a field would make two properties return
    ''' one icon.
    ''' </summary>
    Public Shared ReadOnly Property TLB_STD_NEW() As Integer
        Get
            ' The stored value is whatever AddLocalBExImage returns for (0, "TLB_STD_NEW").
            ' Nothing in this getter requires that result to equal 0.
            If smTLB_STD_NEW = -1 Then smTLB_STD_NEW = BExImageServices.AddLocalBExImage(0, "TLB_STD_NEW")
            Return smTLB_STD_NEW
        End Get
    End Property

    ''' <summary>
    ''' The TLB_STD_ getters pass 0 to 10 in a run, then 43 for TLB_STD_PRINTPREVIEW and 50 for
    ''' TLB_STD_DELETE. A name prefix therefore does not mark one block of arguments.
    ''' </summary>
    Public Shared ReadOnly Property TLB_STD_OPEN() As Integer
        Get
            ' TLB_STD_OPEN caches independently of TLB_STD_NEW. Reading one of them loads only its
            ' own image, with argument 1 here.
            If smTLB_STD_OPEN = -1 Then smTLB_STD_OPEN = BExImageServices.AddLocalBExImage(1, "TLB_STD_OPEN")
            Return smTLB_STD_OPEN
        End Get
    End Property

    Public Shared ReadOnly Property TLB_STD_SAVE() As Integer
        Get
            If smTLB_STD_SAVE = -1 Then smTLB_STD_SAVE = BExImageServices.AddLocalBExImage(2, "TLB_STD_SAVE")
            Return smTLB_STD_SAVE
        End Get
    End Property

    Public Shared ReadOnly Property TLB_STD_SAVE_AS() As Integer
        Get
            ' TLB_STD_SAVE_AS keeps its own field next to smTLB_STD_SAVE. If this line tested or
            ' set smTLB_STD_SAVE instead, the two properties would return whichever index was
            ' loaded first.
            If smTLB_STD_SAVE_AS = -1 Then smTLB_STD_SAVE_AS = BExImageServices.AddLocalBExImage(3, "TLB_STD_SAVE_AS")
            Return smTLB_STD_SAVE_AS
        End Get
    End Property

    Public Shared ReadOnly Property TLB_STD_CUT() As Integer
        Get
            If smTLB_STD_CUT = -1 Then smTLB_STD_CUT = BExImageServices.AddLocalBExImage(4, "TLB_STD_CUT")
            Return smTLB_STD_CUT
        End Get
    End Property

    ''' <summary>
    ''' AddLocalBExImage runs in the order in which callers first read these properties, not in the
    ''' order the getters appear here. Reading TLB_STD_PASTE before TLB_STD_COPY makes the call with
    ''' 6 happen before the call with 5.
    ''' </summary>
    Public Shared ReadOnly Property TLB_STD_COPY() As Integer
        Get
            If smTLB_STD_COPY = -1 Then smTLB_STD_COPY = BExImageServices.AddLocalBExImage(5, "TLB_STD_COPY")
            Return smTLB_STD_COPY
        End Get
    End Property

    Public Shared ReadOnly Property TLB_STD_PASTE() As Integer
        Get
            If smTLB_STD_PASTE = -1 Then smTLB_STD_PASTE = BExImageServices.AddLocalBExImage(6, "TLB_STD_PASTE")
            Return smTLB_STD_PASTE
        End Get
    End Property

    ''' <summary>
    ''' TLB_STD_UNDO (7) and TLB_STD_REDO (8) each load on their own first read. Code that reads
    ''' only TLB_STD_UNDO never triggers the call with 8.
    ''' </summary>
    Public Shared ReadOnly Property TLB_STD_UNDO() As Integer
        Get
            If smTLB_STD_UNDO = -1 Then smTLB_STD_UNDO = BExImageServices.AddLocalBExImage(7, "TLB_STD_UNDO")
            Return smTLB_STD_UNDO
        End Get
    End Property

    Public Shared ReadOnly Property TLB_STD_REDO() As Integer
        Get
            If smTLB_STD_REDO = -1 Then smTLB_STD_REDO = BExImageServices.AddLocalBExImage(8, "TLB_STD_REDO")
            Return smTLB_STD_REDO
        End Get
    End Property

    Public Shared ReadOnly Property TLB_STD_CHECK() As Integer
        Get
            If smTLB_STD_CHECK = -1 Then smTLB_STD_CHECK = BExImageServices.AddLocalBExImage(9, "TLB_STD_CHECK")
            Return smTLB_STD_CHECK
        End Get
    End Property

    ''' <summary>
    ''' 10 ends the run of TLB_STD_ arguments that started at 0, and TLB_FMT_BOLD picks up at 11.
    ''' </summary>
    Public Shared ReadOnly Property TLB_STD_EXECWEB() As Integer
        Get
            If smTLB_STD_EXECWEB = -1 Then smTLB_STD_EXECWEB = BExImageServices.AddLocalBExImage(10, "TLB_STD_EXECWEB")
            Return smTLB_STD_EXECWEB
        End Get
    End Property

    Public Shared ReadOnly Property TLB_STD_PRINTPREVIEW() As Integer
        Get
            ' The first argument does not follow the order of the properties in this region.
            ' Callers should use the value this property returns.
            If smTLB_STD_PRINTPREVIEW = -1 Then smTLB_STD_PRINTPREVIEW = BExImageServices.AddLocalBExImage(43, "TLB_STD_PRINTPREVIEW")
            Return smTLB_STD_PRINTPREVIEW
        End Get
    End Property

    ''' <summary>
    ''' The TLB_FMT_ getters take 11 to 21 with no gap: 11 to 13 for bold, italic and underline, 14
    ''' to 19 for the six alignments, and 20 and 21 for fill and font colour.
    ''' </summary>
    Public Shared ReadOnly Property TLB_FMT_BOLD() As Integer
        Get
            If smTLB_FMT_BOLD = -1 Then smTLB_FMT_BOLD = BExImageServices.AddLocalBExImage(11, "TLB_FMT_BOLD")
            Return smTLB_FMT_BOLD
        End Get
    End Property

    Public Shared ReadOnly Property TLB_FMT_ITALIC() As Integer
        Get
            If smTLB_FMT_ITALIC = -1 Then smTLB_FMT_ITALIC = BExImageServices.AddLocalBExImage(12, "TLB_FMT_ITALIC")
            Return smTLB_FMT_ITALIC
        End Get
    End Property

    Public Shared ReadOnly Property TLB_FMT_UNDERLINE() As Integer
        Get
            If smTLB_FMT_UNDERLINE = -1 Then smTLB_FMT_UNDERLINE = BExImageServices.AddLocalBExImage(13, "TLB_FMT_UNDERLINE")
            Return smTLB_FMT_UNDERLINE
        End Get
    End Property

    Public Shared ReadOnly Property TLB_FMT_ALIGN_LEFT() As Integer
        Get
            If smTLB_FMT_ALIGN_LEFT = -1 Then smTLB_FMT_ALIGN_LEFT = BExImageServices.AddLocalBExImage(14, "TLB_FMT_ALIGN_LEFT")
            Return smTLB_FMT_ALIGN_LEFT
        End Get
    End Property

    Public Shared ReadOnly Property TLB_FMT_ALIGN_CENTER() As Integer
        Get
            If smTLB_FMT_ALIGN_CENTER = -1 Then smTLB_FMT_ALIGN_CENTER = BExImageServices.AddLocalBExImage(15, "TLB_FMT_ALIGN_CENTER")
            Return smTLB_FMT_ALIGN_CENTER
        End Get
    End Property

    Public Shared ReadOnly Property TLB_FMT_ALIGN_RIGHT() As Integer
        Get
            If smTLB_FMT_ALIGN_RIGHT = -1 Then smTLB_FMT_ALIGN_RIGHT = BExImageServices.AddLocalBExImage(16, "TLB_FMT_ALIGN_RIGHT")
            Return smTLB_FMT_ALIGN_RIGHT
        End Get
    End Property

    ''' <summary>
    ''' ALIGN_TOP starts the vertical alignments at 17, right after ALIGN_RIGHT at 16. The
    ''' horizontal set is therefore 14 to 16 and the vertical set 17 to 19.
    ''' </summary>
    Public Shared ReadOnly Property TLB_FMT_ALIGN_TOP() As Integer
        Get
            If smTLB_FMT_ALIGN_TOP = -1 Then smTLB_FMT_ALIGN_TOP = BExImageServices.AddLocalBExImage(17, "TLB_FMT_ALIGN_TOP")
            Return smTLB_FMT_ALIGN_TOP
        End Get
    End Property

    Public Shared ReadOnly Property TLB_FMT_ALIGN_VCENTER() As Integer
        Get
            If smTLB_FMT_ALIGN_VCENTER = -1 Then smTLB_FMT_ALIGN_VCENTER = BExImageServices.AddLocalBExImage(18, "TLB_FMT_ALIGN_VCENTER")
            Return smTLB_FMT_ALIGN_VCENTER
        End Get
    End Property

    Public Shared ReadOnly Property TLB_FMT_ALIGN_BOTTOM() As Integer
        Get
            If smTLB_FMT_ALIGN_BOTTOM = -1 Then smTLB_FMT_ALIGN_BOTTOM = BExImageServices.AddLocalBExImage(19, "TLB_FMT_ALIGN_BOTTOM")
            Return smTLB_FMT_ALIGN_BOTTOM
        End Get
    End Property

    ''' <summary>
    ''' TLB_FMT_FILL_COLOR and TLB_FMT_FONT_COLOR, at 20 and 21, close the TLB_FMT_ run. Nothing in
    ''' this file ties them to RepaintColor, which accepts any index and colour.
    ''' </summary>
    Public Shared ReadOnly Property TLB_FMT_FILL_COLOR() As Integer
        Get
            If smTLB_FMT_FILL_COLOR = -1 Then smTLB_FMT_FILL_COLOR = BExImageServices.AddLocalBExImage(20, "TLB_FMT_FILL_COLOR")
            Return smTLB_FMT_FILL_COLOR
        End Get
    End Property

    Public Shared ReadOnly Property TLB_FMT_FONT_COLOR() As Integer
        Get
            If smTLB_FMT_FONT_COLOR = -1 Then smTLB_FMT_FONT_COLOR = BExImageServices.AddLocalBExImage(21, "TLB_FMT_FONT_COLOR")
            Return smTLB_FMT_FONT_COLOR
        End Get
    End Property

    ''' <summary>
    ''' The QDV_ getters take 22 to 33 in a run. One further QDV_ entry, QDV_QUERY_PROP, passes 70
    ''' and sits much further down.
    ''' </summary>
    Public Shared ReadOnly Property QDV_FILTER() As Integer
        Get
            If smQDV_FILTER = -1 Then smQDV_FILTER = BExImageServices.AddLocalBExImage(22, "QDV_FILTER")
            Return smQDV_FILTER
        End Get
    End Property

    Public Shared ReadOnly Property QDV_QUERY_VIEW() As Integer
        Get
            If smQDV_QUERY_VIEW = -1 Then smQDV_QUERY_VIEW = BExImageServices.AddLocalBExImage(23, "QDV_QUERY_VIEW")
            Return smQDV_QUERY_VIEW
        End Get
    End Property

    Public Shared ReadOnly Property QDV_TAB_VIEW() As Integer
        Get
            If smQDV_TAB_VIEW = -1 Then smQDV_TAB_VIEW = BExImageServices.AddLocalBExImage(24, "QDV_TAB_VIEW")
            Return smQDV_TAB_VIEW
        End Get
    End Property

    Public Shared ReadOnly Property QDV_CELLS() As Integer
        Get
            If smQDV_CELLS = -1 Then smQDV_CELLS = BExImageServices.AddLocalBExImage(25, "QDV_CELLS")
            Return smQDV_CELLS
        End Get
    End Property

    Public Shared ReadOnly Property QDV_CONDITION() As Integer
        Get
            If smQDV_CONDITION = -1 Then smQDV_CONDITION = BExImageServices.AddLocalBExImage(26, "QDV_CONDITION")
            Return smQDV_CONDITION
        End Get
    End Property

    Public Shared ReadOnly Property QDV_EXCEPTION() As Integer
        Get
            If smQDV_EXCEPTION = -1 Then smQDV_EXCEPTION = BExImageServices.AddLocalBExImage(27, "QDV_EXCEPTION")
            Return smQDV_EXCEPTION
        End Get
    End Property

    Public Shared ReadOnly Property QDV_PROPERTIES() As Integer
        Get
            If smQDV_PROPERTIES = -1 Then smQDV_PROPERTIES = BExImageServices.AddLocalBExImage(28, "QDV_PROPERTIES")
            Return smQDV_PROPERTIES
        End Get
    End Property

    Public Shared ReadOnly Property QDV_TASKS() As Integer
        Get
            If smQDV_TASKS = -1 Then smQDV_TASKS = BExImageServices.AddLocalBExImage(29, "QDV_TASKS")
            Return smQDV_TASKS
        End Get
    End Property

    Public Shared ReadOnly Property QDV_MESSAGES() As Integer
        Get
            If smQDV_MESSAGES = -1 Then smQDV_MESSAGES = BExImageServices.AddLocalBExImage(30, "QDV_MESSAGES")
            Return smQDV_MESSAGES
        End Get
    End Property

    Public Shared ReadOnly Property QDV_DOCUMENTS() As Integer
        Get
            If smQDV_DOCUMENTS = -1 Then smQDV_DOCUMENTS = BExImageServices.AddLocalBExImage(31, "QDV_DOCUMENTS")
            Return smQDV_DOCUMENTS
        End Get
    End Property

    Public Shared ReadOnly Property QDV_REFERENCE_LIST() As Integer
        Get
            If smQDV_REFERENCE_LIST = -1 Then smQDV_REFERENCE_LIST = BExImageServices.AddLocalBExImage(32, "QDV_REFERENCE_LIST")
            Return smQDV_REFERENCE_LIST
        End Get
    End Property

    ''' <summary>
    ''' 33 closes the QDV_ run, and MISC_PAGE_UP continues at 34.
    ''' </summary>
    Public Shared ReadOnly Property QDV_TECH_NAMES() As Integer
        Get
            If smQDV_TECH_NAMES = -1 Then smQDV_TECH_NAMES = BExImageServices.AddLocalBExImage(33, "QDV_TECH_NAMES")
            Return smQDV_TECH_NAMES
        End Get
    End Property

    ''' <summary>
    ''' The four MISC_PAGE_ getters take 34 to 37 in the order up, down, top, bottom.
    ''' </summary>
    Public Shared ReadOnly Property MISC_PAGE_UP() As Integer
        Get
            If smMISC_PAGE_UP = -1 Then smMISC_PAGE_UP = BExImageServices.AddLocalBExImage(34, "MISC_PAGE_UP")
            Return smMISC_PAGE_UP
        End Get
    End Property

    Public Shared ReadOnly Property MISC_PAGE_DOWN() As Integer
        Get
            If smMISC_PAGE_DOWN = -1 Then smMISC_PAGE_DOWN = BExImageServices.AddLocalBExImage(35, "MISC_PAGE_DOWN")
            Return smMISC_PAGE_DOWN
        End Get
    End Property

    Public Shared ReadOnly Property MISC_PAGE_TOP() As Integer
        Get
            If smMISC_PAGE_TOP = -1 Then smMISC_PAGE_TOP = BExImageServices.AddLocalBExImage(36, "MISC_PAGE_TOP")
            Return smMISC_PAGE_TOP
        End Get
    End Property

    Public Shared ReadOnly Property MISC_PAGE_BOTTOM() As Integer
        Get
            If smMISC_PAGE_BOTTOM = -1 Then smMISC_PAGE_BOTTOM = BExImageServices.AddLocalBExImage(37, "MISC_PAGE_BOTTOM")
            Return smMISC_PAGE_BOTTOM
        End Get
    End Property

    ''' <summary>
    ''' RD_ arguments are spread over 38 to 42, 44 to 49, 51 to 54, 68, 69, 75 and 76, interleaved
    ''' with TLB_, QDV_ and WAD_ entries.
    ''' </summary>
    Public Shared ReadOnly Property RD_GROUP_LEVEL() As Integer
        Get
            If smRD_GROUP_LEVEL = -1 Then smRD_GROUP_LEVEL = BExImageServices.AddLocalBExImage(38, "RD_GROUP_LEVEL")
            Return smRD_GROUP_LEVEL
        End Get
    End Property

    Public Shared ReadOnly Property RD_GROUP_DETAIL() As Integer
        Get
            If smRD_GROUP_DETAIL = -1 Then smRD_GROUP_DETAIL = BExImageServices.AddLocalBExImage(39, "RD_GROUP_DETAIL")
            Return smRD_GROUP_DETAIL
        End Get
    End Property

    Public Shared ReadOnly Property RD_GROUP_HEAD() As Integer
        Get
            If smRD_GROUP_HEAD = -1 Then smRD_GROUP_HEAD = BExImageServices.AddLocalBExImage(40, "RD_GROUP_HEAD")
            Return smRD_GROUP_HEAD
        End Get
    End Property

    ''' <summary>
    ''' RD_GROUP_FOOT at 41 ends the RD_GROUP_ set, which begins at 38 with level, then detail and
    ''' head.
    ''' </summary>
    Public Shared ReadOnly Property RD_GROUP_FOOT() As Integer
        Get
            If smRD_GROUP_FOOT = -1 Then smRD_GROUP_FOOT = BExImageServices.AddLocalBExImage(41, "RD_GROUP_FOOT")
            Return smRD_GROUP_FOOT
        End Get
    End Property

    Public Shared ReadOnly Property RD_CUSTOMTEXT() As Integer
        Get
            If smRD_CUSTOMTEXT = -1 Then smRD_CUSTOMTEXT = BExImageServices.AddLocalBExImage(42, "RD_CUSTOMTEXT")
            Return smRD_CUSTOMTEXT
        End Get
    End Property

    Public Shared ReadOnly Property RD_FORMAT_BRUSH() As Integer
        Get
            ' The first argument here skips the value used by TLB_STD_PRINTPREVIEW, so the
            ' arguments in this region are not a running sequence.
            If smRD_FORMAT_BRUSH = -1 Then smRD_FORMAT_BRUSH = BExImageServices.AddLocalBExImage(44, "RD_FORMAT_BRUSH")
            Return smRD_FORMAT_BRUSH
        End Get
    End Property

    ''' <summary>
    ''' RD_ROW (45) and RD_ROWPATTERN (46) use separate fields, smRD_ROW and smRD_ROWPATTERN, even
    ''' though one name begins with the other.
    ''' </summary>
    Public Shared ReadOnly Property RD_ROW() As Integer
        Get
            If smRD_ROW = -1 Then smRD_ROW = BExImageServices.AddLocalBExImage(45, "RD_ROW")
            Return smRD_ROW
        End Get
    End Property

    Public Shared ReadOnly Property RD_ROWPATTERN() As Integer
        Get
            If smRD_ROWPATTERN = -1 Then smRD_ROWPATTERN = BExImageServices.AddLocalBExImage(46, "RD_ROWPATTERN")
            Return smRD_ROWPATTERN
        End Get
    End Property

    Public Shared ReadOnly Property RD_COLUMN_ALIGN() As Integer
        Get
            If smRD_COLUMN_ALIGN = -1 Then smRD_COLUMN_ALIGN = BExImageServices.AddLocalBExImage(47, "RD_COLUMN_ALIGN")
            Return smRD_COLUMN_ALIGN
        End Get
    End Property

    Public Shared ReadOnly Property RD_QUERYFIELD() As Integer
        Get
            If smRD_QUERYFIELD = -1 Then smRD_QUERYFIELD = BExImageServices.AddLocalBExImage(48, "RD_QUERYFIELD")
            Return smRD_QUERYFIELD
        End Get
    End Property

    Public Shared ReadOnly Property RD_TEXTELEMENT() As Integer
        Get
            If smRD_TEXTELEMENT = -1 Then smRD_TEXTELEMENT = BExImageServices.AddLocalBExImage(49, "RD_TEXTELEMENT")
            Return smRD_TEXTELEMENT
        End Get
    End Property

    ''' <summary>
    ''' TLB_STD_DELETE sits here because its argument 50 falls between RD_TEXTELEMENT at 49 and
    ''' RD_PAGEHEADER at 51. Where a getter appears in the file has no effect at run time.
    ''' </summary>
    Public Shared ReadOnly Property TLB_STD_DELETE() As Integer
        Get
            If smTLB_STD_DELETE = -1 Then smTLB_STD_DELETE = BExImageServices.AddLocalBExImage(50, "TLB_STD_DELETE")
            Return smTLB_STD_DELETE
        End Get
    End Property

    Public Shared ReadOnly Property RD_PAGEHEADER() As Integer
        Get
            If smRD_PAGEHEADER = -1 Then smRD_PAGEHEADER = BExImageServices.AddLocalBExImage(51, "RD_PAGEHEADER")
            Return smRD_PAGEHEADER
        End Get
    End Property

    ''' <summary>
    ''' RD_PAGEHEADER (51) and RD_PAGEFOOTER (52) are separate caches, so reading the header icon
    ''' does not load the footer icon.
    ''' </summary>
    Public Shared ReadOnly Property RD_PAGEFOOTER() As Integer
        Get
            If smRD_PAGEFOOTER = -1 Then smRD_PAGEFOOTER = BExImageServices.AddLocalBExImage(52, "RD_PAGEFOOTER")
            Return smRD_PAGEFOOTER
        End Get
    End Property

    Public Shared ReadOnly Property RD_MERGE() As Integer
        Get
            If smRD_MERGE = -1 Then smRD_MERGE = BExImageServices.AddLocalBExImage(53, "RD_MERGE")
            Return smRD_MERGE
        End Get
    End Property

    Public Shared ReadOnly Property RD_REPORT() As Integer
        Get
            ' The field is spelled smRD_Report while the property is RD_REPORT. Visual Basic names
            ' are case-insensitive, so a spelling such as smRD_REPORT refers to this same field.
            If smRD_Report = -1 Then smRD_Report = BExImageServices.AddLocalBExImage(54, "RD_REPORT")
            Return smRD_Report
        End Get
    End Property

    ''' <summary>
    ''' The TLB_WAD_ getters take 55 to 63 in a row, ending with TLB_WAD_OVERVIEW.
    ''' </summary>
    Public Shared ReadOnly Property TLB_WAD_HYPERLINK() As Integer
        Get
            If smTLB_WAD_HYPERLINK = -1 Then smTLB_WAD_HYPERLINK = BExImageServices.AddLocalBExImage(55, "TLB_WAD_HYPERLINK")
            Return smTLB_WAD_HYPERLINK
        End Get
    End Property

    Public Shared ReadOnly Property TLB_WAD_LANG_DEP_TXT() As Integer
        Get
            If smTLB_WAD_LANG_DEP_TXT = -1 Then smTLB_WAD_LANG_DEP_TXT = BExImageServices.AddLocalBExImage(56, "TLB_WAD_LANG_DEP_TXT")
            Return smTLB_WAD_LANG_DEP_TXT
        End Get
    End Property

    Public Shared ReadOnly Property TLB_WAD_IMAGE() As Integer
        Get
            If smTLB_WAD_IMAGE = -1 Then smTLB_WAD_IMAGE = BExImageServices.AddLocalBExImage(57, "TLB_WAD_IMAGE")
            Return smTLB_WAD_IMAGE
        End Get
    End Property

    Public Shared ReadOnly Property TLB_WAD_HTMLTAB() As Integer
        Get
            If smTLB_WAD_HTMLTAB = -1 Then smTLB_WAD_HTMLTAB = BExImageServices.AddLocalBExImage(58, "TLB_WAD_HTMLTAB")
            Return smTLB_WAD_HTMLTAB
        End Get
    End Property

    Public Shared ReadOnly Property TLB_WAD_DIV() As Integer
        Get
            If smTLB_WAD_DIV = -1 Then smTLB_WAD_DIV = BExImageServices.AddLocalBExImage(59, "TLB_WAD_DIV")
            Return smTLB_WAD_DIV
        End Get
    End Property

    Public Shared ReadOnly Property TLB_WAD_SPAN() As Integer
        Get
            If smTLB_WAD_SPAN = -1 Then smTLB_WAD_SPAN = BExImageServices.AddLocalBExImage(60, "TLB_WAD_SPAN")
            Return smTLB_WAD_SPAN
        End Get
    End Property

    Public Shared ReadOnly Property TLB_WAD_ANYTAG() As Integer
        Get
            If smTLB_WAD_ANYTAG = -1 Then smTLB_WAD_ANYTAG = BExImageServices.AddLocalBExImage(61, "TLB_WAD_ANYTAG")
            Return smTLB_WAD_ANYTAG
        End Get
    End Property

    ''' <summary>
    ''' This is the only line in this file that assigns smTLB_WAD_XHTML, and ICON_XML_DOC reads
    ''' through this getter, so the two properties return the same index on every read.
    ''' </summary>
    Public Shared ReadOnly Property TLB_WAD_XHTML() As Integer
        Get
            If smTLB_WAD_XHTML = -1 Then smTLB_WAD_XHTML = BExImageServices.AddLocalBExImage(62, "TLB_WAD_XHTML")
            Return smTLB_WAD_XHTML
        End Get
    End Property

    Public Shared ReadOnly Property TLB_WAD_OVERVIEW() As Integer
        Get
            If smTLB_WAD_OVERVIEW = -1 Then smTLB_WAD_OVERVIEW = BExImageServices.AddLocalBExImage(63, "TLB_WAD_OVERVIEW")
            Return smTLB_WAD_OVERVIEW
        End Get
    End Property

    ''' <summary>
    ''' WAD_ arguments come in two runs, 64 to 67 and 71 to 74. RD_CELL, RD_BLOCK and QDV_QUERY_PROP
    ''' take 68 to 70 between them.
    ''' </summary>
    Public Shared ReadOnly Property WAD_DP() As Integer
        Get
            If smWAD_DP = -1 Then smWAD_DP = BExImageServices.AddLocalBExImage(64, "WAD_DP")
            Return smWAD_DP
        End Get
    End Property

    ''' <summary>
    ''' WAD_NEW_DP caches in smWAD_NEW_DP, not smWAD_DP, so WAD_DP and WAD_NEW_DP load with 64 and
    ''' 65 independently.
    ''' </summary>
    Public Shared ReadOnly Property WAD_NEW_DP() As Integer
        Get
            If smWAD_NEW_DP = -1 Then smWAD_NEW_DP = BExImageServices.AddLocalBExImage(65, "WAD_NEW_DP")
            Return smWAD_NEW_DP
        End Get
    End Property

    Public Shared ReadOnly Property WAD_RENAME() As Integer
        Get
            If smWAD_RENAME = -1 Then smWAD_RENAME = BExImageServices.AddLocalBExImage(66, "WAD_RENAME")
            Return smWAD_RENAME
        End Get
    End Property

    ''' <summary>
    ''' WAD_HELP at 67 ends the first WAD_ run, and the second resumes with WAD_CHECK_SERVER at 71.
    ''' </summary>
    Public Shared ReadOnly Property WAD_HELP() As Integer
        Get
            If smWAD_HELP = -1 Then smWAD_HELP = BExImageServices.AddLocalBExImage(67, "WAD_HELP")
            Return smWAD_HELP
        End Get
    End Property

    Public Shared ReadOnly Property RD_CELL() As Integer
        Get
            If smRD_CELL = -1 Then smRD_CELL = BExImageServices.AddLocalBExImage(68, "RD_CELL")
            Return smRD_CELL
        End Get
    End Property

    Public Shared ReadOnly Property RD_BLOCK() As Integer
        Get
            If smRD_BLOCK = -1 Then smRD_BLOCK = BExImageServices.AddLocalBExImage(69, "RD_BLOCK")
            Return smRD_BLOCK
        End Get
    End Property

    ''' <summary>
    ''' QDV_QUERY_PROP caches in smQDV_QUERY_PROP, a field separate from smQDV_QUERY_VIEW despite
    ''' the similar name. The two load with 70 and 23 and never share a field.
    ''' </summary>
    Public Shared ReadOnly Property QDV_QUERY_PROP() As Integer
        Get
            If smQDV_QUERY_PROP = -1 Then smQDV_QUERY_PROP = BExImageServices.AddLocalBExImage(70, "QDV_QUERY_PROP")
            Return smQDV_QUERY_PROP
        End Get
    End Property

    Public Shared ReadOnly Property WAD_CHECK_SERVER() As Integer
        Get
            If smWAD_CHECK_SERVER = -1 Then smWAD_CHECK_SERVER = BExImageServices.AddLocalBExImage(71, "WAD_CHECK_SERVER")
            Return smWAD_CHECK_SERVER
        End Get
    End Property

    Public Shared ReadOnly Property WAD_ADD_LINE() As Integer
        Get
            If smWAD_ADD_LINE = -1 Then smWAD_ADD_LINE = BExImageServices.AddLocalBExImage(72, "WAD_ADD_LINE")
            Return smWAD_ADD_LINE
        End Get
    End Property

    Public Shared ReadOnly Property WAD_DELETE_LINE() As Integer
        Get
            If smWAD_DELETE_LINE = -1 Then smWAD_DELETE_LINE = BExImageServices.AddLocalBExImage(73, "WAD_DELETE_LINE")
            Return smWAD_DELETE_LINE
        End Get
    End Property

    ''' <summary>
    ''' 74 ends the second WAD_ run, and the last two getters, both RD_, take 75 and 76.
    ''' </summary>
    Public Shared ReadOnly Property WAD_INFOPROVIDER() As Integer
        Get
            If smWAD_INFOPROVIDER = -1 Then smWAD_INFOPROVIDER = BExImageServices.AddLocalBExImage(74, "WAD_INFOPROVIDER")
            Return smWAD_INFOPROVIDER
        End Get
    End Property

    Public Shared ReadOnly Property RD_SECTION_DATAPROVIDER() As Integer
        Get
            If smRD_SECTION_DATAPROVIDER = -1 Then smRD_SECTION_DATAPROVIDER = BExImageServices.AddLocalBExImage(75, "RD_SECTION_DATAPROVIDER")
            Return smRD_SECTION_DATAPROVIDER
        End Get
    End Property

    ''' <summary>
    ''' 76 is the largest first argument here. Across this region every value from 0 to 76 is passed
    ''' by exactly one getter, so each first argument maps to a single property.
    ''' </summary>
    Public Shared ReadOnly Property RD_COND_FORMAT() As Integer
        Get
            If smRD_COND_FORMAT = -1 Then smRD_COND_FORMAT = BExImageServices.AddLocalBExImage(76, "RD_COND_FORMAT")
            Return smRD_COND_FORMAT
        End Get
    End Property

#End Region

    ''' <summary>
    ''' Recolours a horizontal bar along the bottom of the icon at iImageIndex and writes the result
    ''' back to the same index. The image must be at least 16 by 16 pixels, or SetPixel throws
    ''' ArgumentOutOfRangeException. Every control showing this index sees the new colour, because
    ''' the index is shared through the cached properties above.
    ''' </summary>
    Public Shared Sub RepaintColor(ByVal iImageIndex As Integer, ByVal iColor As Color)
        ' The pixels are edited on a new bitmap built from a clone. The list entry therefore
        ' changes only through the assignment at the end of the method.
        Dim img As Image = CType(ImageList.Images(iImageIndex).Clone, Image)
        ' New Bitmap(img) gives a 32-bit ARGB bitmap. SetPixel accepts this format even when the
        ' source image uses an indexed pixel format, where SetPixel would throw.
        Dim bMP As Bitmap = New Bitmap(img)
        ' Rows 12 to 15 are the bottom four rows of a 16-pixel-high icon.
        For y As Integer = 12 To 15
            ' Columns 1 to 14 get the colour: 14 pixels per row over 4 rows, 56 pixels in total.
            For x As Integer = 1 To 14
                ' SetPixel writes the colour as given rather than blending it with the old pixel,
                ' so the alpha of iColor carries over. A colour with alpha 128 leaves the bar
                ' pixels at alpha 128.
                bMP.SetPixel(x, y, iColor)
            Next
            ' Columns 0 and 15 of the same rows become transparent, so the bar stops one pixel
            ' short of each side. That is 8 pixels over the 4 rows.
            bMP.SetPixel(0, y, Color.Transparent)
            ' Only columns 0 to 15 of rows 12 to 15 change. On a 32 by 32 image, for example, the
            ' bar lands in the left half above the middle, and rows 16 to 31 and columns 16 to 31
            ' keep their original pixels.
            bMP.SetPixel(15, y, Color.Transparent)
        Next
        ' Assigning back to the same index keeps every cached index value pointing at the
        ' recoloured image.
        ImageList.Images(iImageIndex) = bMP
        ' Both bitmaps are disposed here, so neither may be used or returned after the assignment
        ' above.
        If bMP IsNot Nothing Then
            bMP.Dispose()
        End If
        ' After the assignment the index holds the recoloured image, so a second call on the same
        ' index starts from that result. The new iColor covers the earlier bar, and columns 0 and
        ' 15 of rows 12 to 15 stay transparent.
        If img IsNot Nothing Then
            img.Dispose()
        End If
    End Sub

End Class
