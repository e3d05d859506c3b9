Option Strict Off
Option Explicit On

Partial Public Class BExIcons

#Region "Icons controller"

	' ***********************************************************************************
	'   ImageList
	' ***********************************************************************************

	''' <summary>
	'''   small 32-bit ImageList
	''' </summary>
	Public Shared ReadOnly Property ImageList() As System.Windows.Forms.ImageList
		Get
			' Indexes returned by the ICON_ properties refer to this list, so an index is
			' meaningful only against the list returned here. The caching fields are read from
			' Shared properties, so the cached indexes are shared by every caller in the
			' application domain. Once one caller has loaded an icon, every other caller gets the
			' same index.
			Return BExImageServices.ImageList
		End Get
	End Property

#End Region

	''' <summary>
	'''   <b>ICON_DUMMY Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_DUMMY <br/>
	'''   <b>Status: </b>P<br/>
	'''   <b>Comment: </b>Dummy symbol on application toolbar<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_DUMMY() As Integer
		Get
			' The field holds -1 until the icon is first requested. The first read loads the icon
			' into the shared list and keeps the returned index, and later reads return that
			' cached index without loading again. Every property below that calls the loader
			' follows this same check-load-return order.
			If smICON_DUMMY = -1 Then
				' The value kept is whatever the loader returns, which need not equal the first
				' argument. A caller that wants this icon's index reads this property rather than
				' using the number 0 as an index. The same holds for every number passed to the
				' loader below.
				smICON_DUMMY = BExImageServices.SAPLoadIconIfNeededReturningIndex(0, "ICON_DUMMY")
			End If
			' If the loader returns -1, the field stays at -1 and the next read calls the loader
			' again. So an icon that fails to load is retried on every access instead of being
			' cached.
			Return smICON_DUMMY
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_CHECKED Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_CHECKED <br/>
	'''   <b>Status: </b>P<br/>
	'''   <b>Comment: </b>Checked<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_CHECKED() As Integer
		Get
			If smICON_CHECKED = -1 Then
				' In every load call here, the name argument repeats the property name exactly and
				' the first argument follows the property order. ICON_CHECKED is the second
				' property and passes 1.
				smICON_CHECKED = BExImageServices.SAPLoadIconIfNeededReturningIndex(1, "ICON_CHECKED")
			End If
			Return smICON_CHECKED
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_INCOMPLETE Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_INCOMPLETE <br/>
	'''   <b>Status: </b>I<br/>
	'''   <b>Comment: </b>Incomplete<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_INCOMPLETE() As Integer
		Get
			If smICON_INCOMPLETE = -1 Then
				smICON_INCOMPLETE = BExImageServices.SAPLoadIconIfNeededReturningIndex(2, "ICON_INCOMPLETE")
			End If
			Return smICON_INCOMPLETE
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_FAILURE Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_FAILURE <br/>
	'''   <b>Status: </b>I<br/>
	'''   <b>Comment: </b>Failure<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_FAILURE() As Integer
		Get
			If smICON_FAILURE = -1 Then
				smICON_FAILURE = BExImageServices.SAPLoadIconIfNeededReturningIndex(3, "ICON_FAILURE")
			End If
			Return smICON_FAILURE
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_POSITIVE Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_POSITIVE <br/>
	'''   <b>Status: </b>I<br/>
	'''   <b>Comment: </b>Positive<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_POSITIVE() As Integer
		Get
			If smICON_POSITIVE = -1 Then
				smICON_POSITIVE = BExImageServices.SAPLoadIconIfNeededReturningIndex(4, "ICON_POSITIVE")
			End If
			Return smICON_POSITIVE
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_NEGATIVE Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_NEGATIVE <br/>
	'''   <b>Status: </b>I<br/>
	'''   <b>Comment: </b>Negative<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_NEGATIVE() As Integer
		Get
			If smICON_NEGATIVE = -1 Then
				smICON_NEGATIVE = BExImageServices.SAPLoadIconIfNeededReturningIndex(5, "ICON_NEGATIVE")
			End If
			Return smICON_NEGATIVE
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_LOCKED Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_LOCKED <br/>
	'''   <b>Status: </b>P<br/>
	'''   <b>Comment: </b>Locked<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_LOCKED() As Integer
		Get
			If smICON_LOCKED = -1 Then
				smICON_LOCKED = BExImageServices.SAPLoadIconIfNeededReturningIndex(6, "ICON_LOCKED")
			End If
			Return smICON_LOCKED
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_UNLOCKED Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_UNLOCKED <br/>
	'''   <b>Status: </b>P<br/>
	'''   <b>Comment: </b>Unlocked<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_UNLOCKED() As Integer
		Get
			If smICON_UNLOCKED = -1 Then
				smICON_UNLOCKED = BExImageServices.SAPLoadIconIfNeededReturningIndex(7, "ICON_UNLOCKED")
			End If
			Return smICON_UNLOCKED
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_GREEN_LIGHT Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_GREEN_LIGHT <br/>
	'''   <b>Status: </b>C<br/>
	'''   <b>Comment: </b>Traffic light<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_GREEN_LIGHT() As Integer
		Get
			' ICON_GREEN_LIGHT, ICON_YELLOW_LIGHT and ICON_RED_LIGHT take 8, 9 and 10, and each
			' has its own field. The three states stay distinct entries even though their
			' summaries read alike, so the property name is what selects the state.
			If smICON_GREEN_LIGHT = -1 Then
				smICON_GREEN_LIGHT = BExImageServices.SAPLoadIconIfNeededReturningIndex(8, "ICON_GREEN_LIGHT")
			End If
			Return smICON_GREEN_LIGHT
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_YELLOW_LIGHT Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_YELLOW_LIGHT <br/>
	'''   <b>Status: </b>C<br/>
	'''   <b>Comment: </b>Traffic light<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_YELLOW_LIGHT() As Integer
		Get
			If smICON_YELLOW_LIGHT = -1 Then
				smICON_YELLOW_LIGHT = BExImageServices.SAPLoadIconIfNeededReturningIndex(9, "ICON_YELLOW_LIGHT")
			End If
			Return smICON_YELLOW_LIGHT
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_RED_LIGHT Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_RED_LIGHT <br/>
	'''   <b>Status: </b>C<br/>
	'''   <b>Comment: </b>Traffic light<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_RED_LIGHT() As Integer
		Get
			If smICON_RED_LIGHT = -1 Then
				smICON_RED_LIGHT = BExImageServices.SAPLoadIconIfNeededReturningIndex(10, "ICON_RED_LIGHT")
			End If
			Return smICON_RED_LIGHT
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_TOTAL_LEFT Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_TOTAL_LEFT <br/>
	'''   <b>Status: </b>I<br/>
	'''   <b>Comment: </b>Display totals left<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_TOTAL_LEFT() As Integer
		Get
			If smICON_TOTAL_LEFT = -1 Then
				smICON_TOTAL_LEFT = BExImageServices.SAPLoadIconIfNeededReturningIndex(11, "ICON_TOTAL_LEFT")
			End If
			Return smICON_TOTAL_LEFT
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_TOTAL_RIGHT Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_TOTAL_RIGHT <br/>
	'''   <b>Status: </b>I<br/>
	'''   <b>Comment: </b>Display totals right<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_TOTAL_RIGHT() As Integer
		Get
			If smICON_TOTAL_RIGHT = -1 Then
				smICON_TOTAL_RIGHT = BExImageServices.SAPLoadIconIfNeededReturningIndex(12, "ICON_TOTAL_RIGHT")
			End If
			Return smICON_TOTAL_RIGHT
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_COLUMN_LEFT Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_COLUMN_LEFT <br/>
	'''   <b>Status: </b>I<br/>
	'''   <b>Comment: </b>Display columns to the left<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_COLUMN_LEFT() As Integer
		Get
			If smICON_COLUMN_LEFT = -1 Then
				smICON_COLUMN_LEFT = BExImageServices.SAPLoadIconIfNeededReturningIndex(13, "ICON_COLUMN_LEFT")
			End If
			Return smICON_COLUMN_LEFT
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_COLUMN_RIGHT Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_COLUMN_RIGHT <br/>
	'''   <b>Status: </b>I<br/>
	'''   <b>Comment: </b>Display columns to the right<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_COLUMN_RIGHT() As Integer
		Get
			If smICON_COLUMN_RIGHT = -1 Then
				smICON_COLUMN_RIGHT = BExImageServices.SAPLoadIconIfNeededReturningIndex(14, "ICON_COLUMN_RIGHT")
			End If
			Return smICON_COLUMN_RIGHT
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_PAGE_RIGHT Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_PAGE_RIGHT <br/>
	'''   <b>Status: </b>I<br/>
	'''   <b>Comment: </b>Display page to the right<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_PAGE_RIGHT() As Integer
		Get
			If smICON_PAGE_RIGHT = -1 Then
				smICON_PAGE_RIGHT = BExImageServices.SAPLoadIconIfNeededReturningIndex(15, "ICON_PAGE_RIGHT")
			End If
			Return smICON_PAGE_RIGHT
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_PAGE_LEFT Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_PAGE_LEFT <br/>
	'''   <b>Status: </b>I<br/>
	'''   <b>Comment: </b>Display page to the left<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_PAGE_LEFT() As Integer
		Get
			If smICON_PAGE_LEFT = -1 Then
				smICON_PAGE_LEFT = BExImageServices.SAPLoadIconIfNeededReturningIndex(16, "ICON_PAGE_LEFT")
			End If
			Return smICON_PAGE_LEFT
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_PREVIOUS_VALUE Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_PREVIOUS_VALUE <br/>
	'''   <b>Status: </b>P<br/>
	'''   <b>Comment: </b>F4 - Last values<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_PREVIOUS_VALUE() As Integer
		Get
			If smICON_PREVIOUS_VALUE = -1 Then
				smICON_PREVIOUS_VALUE = BExImageServices.SAPLoadIconIfNeededReturningIndex(17, "ICON_PREVIOUS_VALUE")
			End If
			Return smICON_PREVIOUS_VALUE
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_NEXT_VALUE Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_NEXT_VALUE <br/>
	'''   <b>Status: </b>P<br/>
	'''   <b>Comment: </b>F4 - Next values<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_NEXT_VALUE() As Integer
		Get
			If smICON_NEXT_VALUE = -1 Then
				smICON_NEXT_VALUE = BExImageServices.SAPLoadIconIfNeededReturningIndex(18, "ICON_NEXT_VALUE")
			End If
			Return smICON_NEXT_VALUE
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_ANNOTATION Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_ANNOTATION <br/>
	'''   <b>Status: </b>P<br/>
	'''   <b>Comment: </b>Annotation<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_ANNOTATION() As Integer
		Get
			If smICON_ANNOTATION = -1 Then
				smICON_ANNOTATION = BExImageServices.SAPLoadIconIfNeededReturningIndex(19, "ICON_ANNOTATION")
			End If
			Return smICON_ANNOTATION
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_CREATE_NOTE Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_CREATE_NOTE <br/>
	'''   <b>Status: </b>I<br/>
	'''   <b>Comment: </b>Create note<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_CREATE_NOTE() As Integer
		Get
			If smICON_CREATE_NOTE = -1 Then
				smICON_CREATE_NOTE = BExImageServices.SAPLoadIconIfNeededReturningIndex(20, "ICON_CREATE_NOTE")
			End If
			Return smICON_CREATE_NOTE
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_DISPLAY_NOTE Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_DISPLAY_NOTE <br/>
	'''   <b>Status: </b>I<br/>
	'''   <b>Comment: </b>Display note<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_DISPLAY_NOTE() As Integer
		Get
			If smICON_DISPLAY_NOTE = -1 Then
				smICON_DISPLAY_NOTE = BExImageServices.SAPLoadIconIfNeededReturningIndex(21, "ICON_DISPLAY_NOTE")
			End If
			Return smICON_DISPLAY_NOTE
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_CALCULATION Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_CALCULATION <br/>
	'''   <b>Status: </b>I<br/>
	'''   <b>Comment: </b>Calculation<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_CALCULATION() As Integer
		Get
			If smICON_CALCULATION = -1 Then
				smICON_CALCULATION = BExImageServices.SAPLoadIconIfNeededReturningIndex(22, "ICON_CALCULATION")
			End If
			Return smICON_CALCULATION
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_GRAPHICS Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_GRAPHICS <br/>
	'''   <b>Status: </b>I<br/>
	'''   <b>Comment: </b>Graphics<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_GRAPHICS() As Integer
		Get
			If smICON_GRAPHICS = -1 Then
				smICON_GRAPHICS = BExImageServices.SAPLoadIconIfNeededReturningIndex(23, "ICON_GRAPHICS")
			End If
			Return smICON_GRAPHICS
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_CREATE_TEXT Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_CREATE_TEXT <br/>
	'''   <b>Status: </b>I<br/>
	'''   <b>Comment: </b>Create text<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_CREATE_TEXT() As Integer
		Get
			If smICON_CREATE_TEXT = -1 Then
				smICON_CREATE_TEXT = BExImageServices.SAPLoadIconIfNeededReturningIndex(24, "ICON_CREATE_TEXT")
			End If
			Return smICON_CREATE_TEXT
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_DISPLAY_TEXT Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_DISPLAY_TEXT <br/>
	'''   <b>Status: </b>I<br/>
	'''   <b>Comment: </b>Display text<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_DISPLAY_TEXT() As Integer
		Get
			If smICON_DISPLAY_TEXT = -1 Then
				smICON_DISPLAY_TEXT = BExImageServices.SAPLoadIconIfNeededReturningIndex(25, "ICON_DISPLAY_TEXT")
			End If
			Return smICON_DISPLAY_TEXT
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_CHANGE_TEXT Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_CHANGE_TEXT <br/>
	'''   <b>Status: </b>I<br/>
	'''   <b>Comment: </b>Change text<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_CHANGE_TEXT() As Integer
		Get
			If smICON_CHANGE_TEXT = -1 Then
				smICON_CHANGE_TEXT = BExImageServices.SAPLoadIconIfNeededReturningIndex(26, "ICON_CHANGE_TEXT")
			End If
			Return smICON_CHANGE_TEXT
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_VARIANTS Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_VARIANTS <br/>
	'''   <b>Status: </b>P<br/>
	'''   <b>Comment: </b>Variants<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_VARIANTS() As Integer
		Get
			If smICON_VARIANTS = -1 Then
				smICON_VARIANTS = BExImageServices.SAPLoadIconIfNeededReturningIndex(27, "ICON_VARIANTS")
			End If
			Return smICON_VARIANTS
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_INFORMATION Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_INFORMATION <br/>
	'''   <b>Status: </b>I<br/>
	'''   <b>Comment: </b>Information<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_INFORMATION() As Integer
		Get
			If smICON_INFORMATION = -1 Then
				smICON_INFORMATION = BExImageServices.SAPLoadIconIfNeededReturningIndex(28, "ICON_INFORMATION")
			End If
			Return smICON_INFORMATION
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_ADDRESS Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_ADDRESS <br/>
	'''   <b>Status: </b>I<br/>
	'''   <b>Comment: </b>Address<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_ADDRESS() As Integer
		Get
			If smICON_ADDRESS = -1 Then
				smICON_ADDRESS = BExImageServices.SAPLoadIconIfNeededReturningIndex(29, "ICON_ADDRESS")
			End If
			Return smICON_ADDRESS
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_VIEWER_OPTICAL_ARCHIVE Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_VIEWER_OPTICAL_ARCHIVE <br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_VIEWER_OPTICAL_ARCHIVE() As Integer
		Get
			' This property's summary has no status or comment line, but it is loaded like the
			' others. It passes 30 and caches the returned index in its own field.
			If smICON_VIEWER_OPTICAL_ARCHIVE = -1 Then
				smICON_VIEWER_OPTICAL_ARCHIVE = BExImageServices.SAPLoadIconIfNeededReturningIndex(30, "ICON_VIEWER_OPTICAL_ARCHIVE")
			End If
			Return smICON_VIEWER_OPTICAL_ARCHIVE
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_OKAY Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_OKAY <br/>
	'''   <b>Status: </b>P<br/>
	'''   <b>Comment: </b>Enter<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_OKAY() As Integer
		Get
			If smICON_OKAY = -1 Then
				smICON_OKAY = BExImageServices.SAPLoadIconIfNeededReturningIndex(31, "ICON_OKAY")
			End If
			Return smICON_OKAY
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_CANCEL Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_CANCEL <br/>
	'''   <b>Status: </b>P<br/>
	'''   <b>Comment: </b>Exit<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_CANCEL() As Integer
		Get
			If smICON_CANCEL = -1 Then
				smICON_CANCEL = BExImageServices.SAPLoadIconIfNeededReturningIndex(32, "ICON_CANCEL")
			End If
			Return smICON_CANCEL
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_PRINT Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_PRINT <br/>
	'''   <b>Status: </b>P<br/>
	'''   <b>Comment: </b>Spool print<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_PRINT() As Integer
		Get
			If smICON_PRINT = -1 Then
				smICON_PRINT = BExImageServices.SAPLoadIconIfNeededReturningIndex(33, "ICON_PRINT")
			End If
			Return smICON_PRINT
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_CREATE Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_CREATE <br/>
	'''   <b>Status: </b>P<br/>
	'''   <b>Comment: </b>Create<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_CREATE() As Integer
		Get
			' This makes no separate load and returns the index that TLB_STD_NEW yields.
			' ICON_CREATE and that toolbar icon therefore always show the same image, and a change
			' to TLB_STD_NEW changes this one as well. The loader numbering skips 34, the place
			' this property holds between ICON_PRINT (33) and ICON_CHANGE (35).
			Return TLB_STD_NEW
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_CHANGE Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_CHANGE <br/>
	'''   <b>Status: </b>P<br/>
	'''   <b>Comment: </b>Change<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_CHANGE() As Integer
		Get
			If smICON_CHANGE = -1 Then
				smICON_CHANGE = BExImageServices.SAPLoadIconIfNeededReturningIndex(35, "ICON_CHANGE")
			End If
			Return smICON_CHANGE
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_DISPLAY Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_DISPLAY <br/>
	'''   <b>Status: </b>P<br/>
	'''   <b>Comment: </b>Display<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_DISPLAY() As Integer
		Get
			If smICON_DISPLAY = -1 Then
				smICON_DISPLAY = BExImageServices.SAPLoadIconIfNeededReturningIndex(36, "ICON_DISPLAY")
			End If
			Return smICON_DISPLAY
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_DELETE Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_DELETE <br/>
	'''   <b>Status: </b>P<br/>
	'''   <b>Comment: </b>Delete<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_DELETE() As Integer
		Get
			If smICON_DELETE = -1 Then
				smICON_DELETE = BExImageServices.SAPLoadIconIfNeededReturningIndex(37, "ICON_DELETE")
			End If
			Return smICON_DELETE
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_TEST Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_TEST <br/>
	'''   <b>Status: </b>P<br/>
	'''   <b>Comment: </b>Test<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_TEST() As Integer
		Get
			If smICON_TEST = -1 Then
				smICON_TEST = BExImageServices.SAPLoadIconIfNeededReturningIndex(38, "ICON_TEST")
			End If
			Return smICON_TEST
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_SEARCH Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_SEARCH <br/>
	'''   <b>Status: </b>P<br/>
	'''   <b>Comment: </b>Search<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_SEARCH() As Integer
		Get
			If smICON_SEARCH = -1 Then
				smICON_SEARCH = BExImageServices.SAPLoadIconIfNeededReturningIndex(39, "ICON_SEARCH")
			End If
			Return smICON_SEARCH
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_COPY_OBJECT Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_COPY_OBJECT <br/>
	'''   <b>Status: </b>P<br/>
	'''   <b>Comment: </b>Copy object<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_COPY_OBJECT() As Integer
		Get
			' This returns the index from TLB_STD_COPY with no load of its own, so it always
			' matches that toolbar icon. The loader numbering skips 40, between ICON_SEARCH (39)
			' and ICON_EXECUTE_OBJECT (41).
			Return TLB_STD_COPY
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_EXECUTE_OBJECT Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_EXECUTE_OBJECT <br/>
	'''   <b>Status: </b>P<br/>
	'''   <b>Comment: </b>Execute<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_EXECUTE_OBJECT() As Integer
		Get
			If smICON_EXECUTE_OBJECT = -1 Then
				smICON_EXECUTE_OBJECT = BExImageServices.SAPLoadIconIfNeededReturningIndex(41, "ICON_EXECUTE_OBJECT")
			End If
			Return smICON_EXECUTE_OBJECT
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_SELECT_DETAIL Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_SELECT_DETAIL <br/>
	'''   <b>Status: </b>P<br/>
	'''   <b>Comment: </b>Choose detail<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_SELECT_DETAIL() As Integer
		Get
			If smICON_SELECT_DETAIL = -1 Then
				smICON_SELECT_DETAIL = BExImageServices.SAPLoadIconIfNeededReturningIndex(42, "ICON_SELECT_DETAIL")
			End If
			Return smICON_SELECT_DETAIL
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_INSERT_ROW Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_INSERT_ROW <br/>
	'''   <b>Status: </b>P<br/>
	'''   <b>Comment: </b>Insert row<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_INSERT_ROW() As Integer
		Get
			' This reuses the index from WAD_ADD_LINE with no load of its own. The loader
			' numbering skips 43, which falls between ICON_SELECT_DETAIL (42) and
			' ICON_MESSAGE_INFORMATION (45).
			Return WAD_ADD_LINE
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_DELETE_ROW Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_DELETE_ROW <br/>
	'''   <b>Status: </b>P<br/>
	'''   <b>Comment: </b>Delete row<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_DELETE_ROW() As Integer
		Get
			' This reuses the index from WAD_DELETE_LINE with no load of its own. Number 44 is
			' skipped along with 43, so the loader sequence jumps from 42 straight to 45.
			Return WAD_DELETE_LINE
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_MESSAGE_INFORMATION Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_MESSAGE_INFORMATION <br/>
	'''   <b>Status: </b>P<br/>
	'''   <b>Comment: </b>Information message<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_MESSAGE_INFORMATION() As Integer
		Get
			' ICON_MESSAGE_INFORMATION (45) is a separate load from ICON_INFORMATION (28). The two
			' names always get separate entries and separate cached indexes, even though both
			' relate to information.
			If smICON_MESSAGE_INFORMATION = -1 Then
				smICON_MESSAGE_INFORMATION = BExImageServices.SAPLoadIconIfNeededReturningIndex(45, "ICON_MESSAGE_INFORMATION")
			End If
			Return smICON_MESSAGE_INFORMATION
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_MESSAGE_WARNING Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_MESSAGE_WARNING <br/>
	'''   <b>Status: </b>P<br/>
	'''   <b>Comment: </b>Warning message<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_MESSAGE_WARNING() As Integer
		Get
			If smICON_MESSAGE_WARNING = -1 Then
				smICON_MESSAGE_WARNING = BExImageServices.SAPLoadIconIfNeededReturningIndex(46, "ICON_MESSAGE_WARNING")
			End If
			Return smICON_MESSAGE_WARNING
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_MESSAGE_ERROR Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_MESSAGE_ERROR <br/>
	'''   <b>Status: </b>P<br/>
	'''   <b>Comment: </b>Error message<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_MESSAGE_ERROR() As Integer
		Get
			If smICON_MESSAGE_ERROR = -1 Then
				smICON_MESSAGE_ERROR = BExImageServices.SAPLoadIconIfNeededReturningIndex(47, "ICON_MESSAGE_ERROR")
			End If
			Return smICON_MESSAGE_ERROR
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_MESSAGE_QUESTION Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_MESSAGE_QUESTION <br/>
	'''   <b>Status: </b>P<br/>
	'''   <b>Comment: </b>Question<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_MESSAGE_QUESTION() As Integer
		Get
			If smICON_MESSAGE_QUESTION = -1 Then
				smICON_MESSAGE_QUESTION = BExImageServices.SAPLoadIconIfNeededReturningIndex(48, "ICON_MESSAGE_QUESTION")
			End If
			Return smICON_MESSAGE_QUESTION
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_MESSAGE_CRITICAL Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_MESSAGE_CRITICAL <br/>
	'''   <b>Status: </b>P<br/>
	'''   <b>Comment: </b>Critical message<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_MESSAGE_CRITICAL() As Integer
		Get
			If smICON_MESSAGE_CRITICAL = -1 Then
				smICON_MESSAGE_CRITICAL = BExImageServices.SAPLoadIconIfNeededReturningIndex(49, "ICON_MESSAGE_CRITICAL")
			End If
			Return smICON_MESSAGE_CRITICAL
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_DISPLAY_MORE Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_DISPLAY_MORE <br/>
	'''   <b>Status: </b>P<br/>
	'''   <b>Comment: </b>More<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_DISPLAY_MORE() As Integer
		Get
			' ICON_DISPLAY_MORE (50) and ICON_ENTER_MORE (51) are both summarised as "More" but
			' are loaded under different names. They are two separate entries with separate
			' indexes.
			If smICON_DISPLAY_MORE = -1 Then
				smICON_DISPLAY_MORE = BExImageServices.SAPLoadIconIfNeededReturningIndex(50, "ICON_DISPLAY_MORE")
			End If
			Return smICON_DISPLAY_MORE
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_ENTER_MORE Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_ENTER_MORE <br/>
	'''   <b>Status: </b>I<br/>
	'''   <b>Comment: </b>More<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_ENTER_MORE() As Integer
		Get
			If smICON_ENTER_MORE = -1 Then
				smICON_ENTER_MORE = BExImageServices.SAPLoadIconIfNeededReturningIndex(51, "ICON_ENTER_MORE")
			End If
			Return smICON_ENTER_MORE
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_EQUAL Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_EQUAL <br/>
	'''   <b>Status: </b>P<br/>
	'''   <b>Comment: </b>Equal<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_EQUAL() As Integer
		Get
			' The plain comparison icons take 52 to 61, the _GREEN set takes 72 to 81 and the _RED
			' set takes 82 to 91, all in the same order of ten names. Each colour variant's first
			' argument is therefore the plain one plus 20 or plus 30. For example,
			' ICON_GREATER_EQUAL uses 56, ICON_GREATER_EQUAL_GREEN uses 76 and
			' ICON_GREATER_EQUAL_RED uses 86.
			If smICON_EQUAL = -1 Then
				smICON_EQUAL = BExImageServices.SAPLoadIconIfNeededReturningIndex(52, "ICON_EQUAL")
			End If
			Return smICON_EQUAL
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_NOT_EQUAL Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_NOT_EQUAL <br/>
	'''   <b>Status: </b>P<br/>
	'''   <b>Comment: </b>Not equal<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_NOT_EQUAL() As Integer
		Get
			If smICON_NOT_EQUAL = -1 Then
				smICON_NOT_EQUAL = BExImageServices.SAPLoadIconIfNeededReturningIndex(53, "ICON_NOT_EQUAL")
			End If
			Return smICON_NOT_EQUAL
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_GREATER Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_GREATER <br/>
	'''   <b>Status: </b>P<br/>
	'''   <b>Comment: </b>Greater than<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_GREATER() As Integer
		Get
			If smICON_GREATER = -1 Then
				smICON_GREATER = BExImageServices.SAPLoadIconIfNeededReturningIndex(54, "ICON_GREATER")
			End If
			Return smICON_GREATER
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_LESS Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_LESS <br/>
	'''   <b>Status: </b>P<br/>
	'''   <b>Comment: </b>Less than<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_LESS() As Integer
		Get
			If smICON_LESS = -1 Then
				smICON_LESS = BExImageServices.SAPLoadIconIfNeededReturningIndex(55, "ICON_LESS")
			End If
			Return smICON_LESS
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_GREATER_EQUAL Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_GREATER_EQUAL <br/>
	'''   <b>Status: </b>P<br/>
	'''   <b>Comment: </b>Greater than or equal to<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_GREATER_EQUAL() As Integer
		Get
			If smICON_GREATER_EQUAL = -1 Then
				smICON_GREATER_EQUAL = BExImageServices.SAPLoadIconIfNeededReturningIndex(56, "ICON_GREATER_EQUAL")
			End If
			Return smICON_GREATER_EQUAL
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_LESS_EQUAL Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_LESS_EQUAL <br/>
	'''   <b>Status: </b>P<br/>
	'''   <b>Comment: </b>Less than or equal to<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_LESS_EQUAL() As Integer
		Get
			If smICON_LESS_EQUAL = -1 Then
				smICON_LESS_EQUAL = BExImageServices.SAPLoadIconIfNeededReturningIndex(57, "ICON_LESS_EQUAL")
			End If
			Return smICON_LESS_EQUAL
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_INTERVAL_INCLUDE Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_INTERVAL_INCLUDE <br/>
	'''   <b>Status: </b>P<br/>
	'''   <b>Comment: </b>Including upper and lower limits<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_INTERVAL_INCLUDE() As Integer
		Get
			If smICON_INTERVAL_INCLUDE = -1 Then
				smICON_INTERVAL_INCLUDE = BExImageServices.SAPLoadIconIfNeededReturningIndex(58, "ICON_INTERVAL_INCLUDE")
			End If
			Return smICON_INTERVAL_INCLUDE
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_INTERVAL_EXCLUDE Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_INTERVAL_EXCLUDE <br/>
	'''   <b>Status: </b>P<br/>
	'''   <b>Comment: </b>Excluding upper and lower limits<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_INTERVAL_EXCLUDE() As Integer
		Get
			If smICON_INTERVAL_EXCLUDE = -1 Then
				smICON_INTERVAL_EXCLUDE = BExImageServices.SAPLoadIconIfNeededReturningIndex(59, "ICON_INTERVAL_EXCLUDE")
			End If
			Return smICON_INTERVAL_EXCLUDE
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_PATTERN_INCLUDE Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_PATTERN_INCLUDE <br/>
	'''   <b>Status: </b>P<br/>
	'''   <b>Comment: </b>Including common patterns<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_PATTERN_INCLUDE() As Integer
		Get
			If smICON_PATTERN_INCLUDE = -1 Then
				smICON_PATTERN_INCLUDE = BExImageServices.SAPLoadIconIfNeededReturningIndex(60, "ICON_PATTERN_INCLUDE")
			End If
			Return smICON_PATTERN_INCLUDE
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_PATTERN_EXCLUDE Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_PATTERN_EXCLUDE <br/>
	'''   <b>Status: </b>P<br/>
	'''   <b>Comment: </b>Excluding common patterns<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_PATTERN_EXCLUDE() As Integer
		Get
			If smICON_PATTERN_EXCLUDE = -1 Then
				smICON_PATTERN_EXCLUDE = BExImageServices.SAPLoadIconIfNeededReturningIndex(61, "ICON_PATTERN_EXCLUDE")
			End If
			Return smICON_PATTERN_EXCLUDE
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_PHONE Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_PHONE <br/>
	'''   <b>Status: </b>P<br/>
	'''   <b>Comment: </b>Phone Number<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_PHONE() As Integer
		Get
			If smICON_PHONE = -1 Then
				smICON_PHONE = BExImageServices.SAPLoadIconIfNeededReturningIndex(62, "ICON_PHONE")
			End If
			Return smICON_PHONE
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_FAX Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_FAX <br/>
	'''   <b>Status: </b>P<br/>
	'''   <b>Comment: </b>Fax Number<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_FAX() As Integer
		Get
			If smICON_FAX = -1 Then
				smICON_FAX = BExImageServices.SAPLoadIconIfNeededReturningIndex(63, "ICON_FAX")
			End If
			Return smICON_FAX
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_MAIL Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_MAIL <br/>
	'''   <b>Status: </b>P<br/>
	'''   <b>Comment: </b>Mail<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_MAIL() As Integer
		Get
			If smICON_MAIL = -1 Then
				smICON_MAIL = BExImageServices.SAPLoadIconIfNeededReturningIndex(64, "ICON_MAIL")
			End If
			Return smICON_MAIL
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_TIME Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_TIME <br/>
	'''   <b>Status: </b>P<br/>
	'''   <b>Comment: </b>Time<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_TIME() As Integer
		Get
			If smICON_TIME = -1 Then
				smICON_TIME = BExImageServices.SAPLoadIconIfNeededReturningIndex(65, "ICON_TIME")
			End If
			Return smICON_TIME
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_DATE Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_DATE <br/>
	'''   <b>Status: </b>P<br/>
	'''   <b>Comment: </b>Date<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_DATE() As Integer
		Get
			If smICON_DATE = -1 Then
				smICON_DATE = BExImageServices.SAPLoadIconIfNeededReturningIndex(66, "ICON_DATE")
			End If
			Return smICON_DATE
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_ALARM Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_ALARM <br/>
	'''   <b>Status: </b>P<br/>
	'''   <b>Comment: </b>Alarm<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_ALARM() As Integer
		Get
			If smICON_ALARM = -1 Then
				smICON_ALARM = BExImageServices.SAPLoadIconIfNeededReturningIndex(67, "ICON_ALARM")
			End If
			Return smICON_ALARM
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_PROSHARE Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_PROSHARE <br/>
	'''   <b>Status: </b>P<br/>
	'''   <b>Comment: </b>Conference<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_PROSHARE() As Integer
		Get
			If smICON_PROSHARE = -1 Then
				smICON_PROSHARE = BExImageServices.SAPLoadIconIfNeededReturningIndex(68, "ICON_PROSHARE")
			End If
			Return smICON_PROSHARE
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_VIDEO Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_VIDEO <br/>
	'''   <b>Status: </b>P<br/>
	'''   <b>Comment: </b>Video<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_VIDEO() As Integer
		Get
			If smICON_VIDEO = -1 Then
				smICON_VIDEO = BExImageServices.SAPLoadIconIfNeededReturningIndex(69, "ICON_VIDEO")
			End If
			Return smICON_VIDEO
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_VOICE_INPUT Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_VOICE_INPUT <br/>
	'''   <b>Status: </b>P<br/>
	'''   <b>Comment: </b>Talk<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_VOICE_INPUT() As Integer
		Get
			If smICON_VOICE_INPUT = -1 Then
				smICON_VOICE_INPUT = BExImageServices.SAPLoadIconIfNeededReturningIndex(70, "ICON_VOICE_INPUT")
			End If
			Return smICON_VOICE_INPUT
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_VOICE_OUTPUT Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_VOICE_OUTPUT <br/>
	'''   <b>Status: </b>P<br/>
	'''   <b>Comment: </b>Listen<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_VOICE_OUTPUT() As Integer
		Get
			If smICON_VOICE_OUTPUT = -1 Then
				smICON_VOICE_OUTPUT = BExImageServices.SAPLoadIconIfNeededReturningIndex(71, "ICON_VOICE_OUTPUT")
			End If
			Return smICON_VOICE_OUTPUT
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_EQUAL_GREEN Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_EQUAL_GREEN <br/>
	'''   <b>Status: </b>P<br/>
	'''   <b>Comment: </b>Equal<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_EQUAL_GREEN() As Integer
		Get
			If smICON_EQUAL_GREEN = -1 Then
				' The _GREEN variants have their own fields and loads, separate from the plain
				' comparison icons. ICON_EQUAL and ICON_EQUAL_GREEN end up as two entries in the
				' list, and their cached indexes are not related by any fixed offset.
				smICON_EQUAL_GREEN = BExImageServices.SAPLoadIconIfNeededReturningIndex(72, "ICON_EQUAL_GREEN")
			End If
			Return smICON_EQUAL_GREEN
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_NOT_EQUAL_GREEN Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_NOT_EQUAL_GREEN <br/>
	'''   <b>Status: </b>P<br/>
	'''   <b>Comment: </b>Not equal<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_NOT_EQUAL_GREEN() As Integer
		Get
			If smICON_NOT_EQUAL_GREEN = -1 Then
				smICON_NOT_EQUAL_GREEN = BExImageServices.SAPLoadIconIfNeededReturningIndex(73, "ICON_NOT_EQUAL_GREEN")
			End If
			Return smICON_NOT_EQUAL_GREEN
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_GREATER_GREEN Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_GREATER_GREEN <br/>
	'''   <b>Status: </b>P<br/>
	'''   <b>Comment: </b>Greater than<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_GREATER_GREEN() As Integer
		Get
			If smICON_GREATER_GREEN = -1 Then
				smICON_GREATER_GREEN = BExImageServices.SAPLoadIconIfNeededReturningIndex(74, "ICON_GREATER_GREEN")
			End If
			Return smICON_GREATER_GREEN
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_LESS_GREEN Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_LESS_GREEN <br/>
	'''   <b>Status: </b>P<br/>
	'''   <b>Comment: </b>Less than<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_LESS_GREEN() As Integer
		Get
			If smICON_LESS_GREEN = -1 Then
				smICON_LESS_GREEN = BExImageServices.SAPLoadIconIfNeededReturningIndex(75, "ICON_LESS_GREEN")
			End If
			Return smICON_LESS_GREEN
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_GREATER_EQUAL_GREEN Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_GREATER_EQUAL_GREEN <br/>
	'''   <b>Status: </b>P<br/>
	'''   <b>Comment: </b>Greater than or equal to<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_GREATER_EQUAL_GREEN() As Integer
		Get
			If smICON_GREATER_EQUAL_GREEN = -1 Then
				smICON_GREATER_EQUAL_GREEN = BExImageServices.SAPLoadIconIfNeededReturningIndex(76, "ICON_GREATER_EQUAL_GREEN")
			End If
			Return smICON_GREATER_EQUAL_GREEN
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_LESS_EQUAL_GREEN Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_LESS_EQUAL_GREEN <br/>
	'''   <b>Status: </b>P<br/>
	'''   <b>Comment: </b>Less than or equal to<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_LESS_EQUAL_GREEN() As Integer
		Get
			If smICON_LESS_EQUAL_GREEN = -1 Then
				smICON_LESS_EQUAL_GREEN = BExImageServices.SAPLoadIconIfNeededReturningIndex(77, "ICON_LESS_EQUAL_GREEN")
			End If
			Return smICON_LESS_EQUAL_GREEN
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_INTERVAL_INCLUDE_GREEN Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_INTERVAL_INCLUDE_GREEN <br/>
	'''   <b>Status: </b>P<br/>
	'''   <b>Comment: </b>Including upper and lower limits<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_INTERVAL_INCLUDE_GREEN() As Integer
		Get
			If smICON_INTERVAL_INCLUDE_GREEN = -1 Then
				smICON_INTERVAL_INCLUDE_GREEN = BExImageServices.SAPLoadIconIfNeededReturningIndex(78, "ICON_INTERVAL_INCLUDE_GREEN")
			End If
			Return smICON_INTERVAL_INCLUDE_GREEN
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_INTERVAL_EXCLUDE_GREEN Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_INTERVAL_EXCLUDE_GREEN <br/>
	'''   <b>Status: </b>P<br/>
	'''   <b>Comment: </b>Excluding upper and lower limits<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_INTERVAL_EXCLUDE_GREEN() As Integer
		Get
			If smICON_INTERVAL_EXCLUDE_GREEN = -1 Then
				smICON_INTERVAL_EXCLUDE_GREEN = BExImageServices.SAPLoadIconIfNeededReturningIndex(79, "ICON_INTERVAL_EXCLUDE_GREEN")
			End If
			Return smICON_INTERVAL_EXCLUDE_GREEN
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_PATTERN_INCLUDE_GREEN Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_PATTERN_INCLUDE_GREEN <br/>
	'''   <b>Status: </b>P<br/>
	'''   <b>Comment: </b>Including common patterns<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_PATTERN_INCLUDE_GREEN() As Integer
		Get
			If smICON_PATTERN_INCLUDE_GREEN = -1 Then
				smICON_PATTERN_INCLUDE_GREEN = BExImageServices.SAPLoadIconIfNeededReturningIndex(80, "ICON_PATTERN_INCLUDE_GREEN")
			End If
			Return smICON_PATTERN_INCLUDE_GREEN
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_PATTERN_EXCLUDE_GREEN Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_PATTERN_EXCLUDE_GREEN <br/>
	'''   <b>Status: </b>P<br/>
	'''   <b>Comment: </b>Excluding common patterns<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_PATTERN_EXCLUDE_GREEN() As Integer
		Get
			If smICON_PATTERN_EXCLUDE_GREEN = -1 Then
				smICON_PATTERN_EXCLUDE_GREEN = BExImageServices.SAPLoadIconIfNeededReturningIndex(81, "ICON_PATTERN_EXCLUDE_GREEN")
			End If
			Return smICON_PATTERN_EXCLUDE_GREEN
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_EQUAL_RED Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_EQUAL_RED <br/>
	'''   <b>Status: </b>P<br/>
	'''   <b>Comment: </b>Equal<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_EQUAL_RED() As Integer
		Get
			If smICON_EQUAL_RED = -1 Then
				' The _RED set repeats the same ten names in the same order as the plain and
				' _GREEN sets, ending at 91 for ICON_PATTERN_EXCLUDE_RED. Each has its own cached
				' index.
				smICON_EQUAL_RED = BExImageServices.SAPLoadIconIfNeededReturningIndex(82, "ICON_EQUAL_RED")
			End If
			Return smICON_EQUAL_RED
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_NOT_EQUAL_RED Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_NOT_EQUAL_RED <br/>
	'''   <b>Status: </b>P<br/>
	'''   <b>Comment: </b>Not equal<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_NOT_EQUAL_RED() As Integer
		Get
			If smICON_NOT_EQUAL_RED = -1 Then
				smICON_NOT_EQUAL_RED = BExImageServices.SAPLoadIconIfNeededReturningIndex(83, "ICON_NOT_EQUAL_RED")
			End If
			Return smICON_NOT_EQUAL_RED
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_GREATER_RED Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_GREATER_RED <br/>
	'''   <b>Status: </b>P<br/>
	'''   <b>Comment: </b>Greater than<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_GREATER_RED() As Integer
		Get
			If smICON_GREATER_RED = -1 Then
				smICON_GREATER_RED = BExImageServices.SAPLoadIconIfNeededReturningIndex(84, "ICON_GREATER_RED")
			End If
			Return smICON_GREATER_RED
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_LESS_RED Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_LESS_RED <br/>
	'''   <b>Status: </b>P<br/>
	'''   <b>Comment: </b>Less than<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_LESS_RED() As Integer
		Get
			If smICON_LESS_RED = -1 Then
				smICON_LESS_RED = BExImageServices.SAPLoadIconIfNeededReturningIndex(85, "ICON_LESS_RED")
			End If
			Return smICON_LESS_RED
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_GREATER_EQUAL_RED Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_GREATER_EQUAL_RED <br/>
	'''   <b>Status: </b>P<br/>
	'''   <b>Comment: </b>Greater than or equal to<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_GREATER_EQUAL_RED() As Integer
		Get
			If smICON_GREATER_EQUAL_RED = -1 Then
				smICON_GREATER_EQUAL_RED = BExImageServices.SAPLoadIconIfNeededReturningIndex(86, "ICON_GREATER_EQUAL_RED")
			End If
			Return smICON_GREATER_EQUAL_RED
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_LESS_EQUAL_RED Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_LESS_EQUAL_RED <br/>
	'''   <b>Status: </b>P<br/>
	'''   <b>Comment: </b>Less than or equal to<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_LESS_EQUAL_RED() As Integer
		Get
			If smICON_LESS_EQUAL_RED = -1 Then
				smICON_LESS_EQUAL_RED = BExImageServices.SAPLoadIconIfNeededReturningIndex(87, "ICON_LESS_EQUAL_RED")
			End If
			Return smICON_LESS_EQUAL_RED
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_INTERVAL_INCLUDE_RED Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_INTERVAL_INCLUDE_RED <br/>
	'''   <b>Status: </b>P<br/>
	'''   <b>Comment: </b>Including upper and lower limits<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_INTERVAL_INCLUDE_RED() As Integer
		Get
			If smICON_INTERVAL_INCLUDE_RED = -1 Then
				smICON_INTERVAL_INCLUDE_RED = BExImageServices.SAPLoadIconIfNeededReturningIndex(88, "ICON_INTERVAL_INCLUDE_RED")
			End If
			Return smICON_INTERVAL_INCLUDE_RED
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_INTERVAL_EXCLUDE_RED Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_INTERVAL_EXCLUDE_RED <br/>
	'''   <b>Status: </b>P<br/>
	'''   <b>Comment: </b>Excluding upper and lower limits<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_INTERVAL_EXCLUDE_RED() As Integer
		Get
			If smICON_INTERVAL_EXCLUDE_RED = -1 Then
				smICON_INTERVAL_EXCLUDE_RED = BExImageServices.SAPLoadIconIfNeededReturningIndex(89, "ICON_INTERVAL_EXCLUDE_RED")
			End If
			Return smICON_INTERVAL_EXCLUDE_RED
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_PATTERN_INCLUDE_RED Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_PATTERN_INCLUDE_RED <br/>
	'''   <b>Status: </b>P<br/>
	'''   <b>Comment: </b>Including common patterns<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_PATTERN_INCLUDE_RED() As Integer
		Get
			If smICON_PATTERN_INCLUDE_RED = -1 Then
				smICON_PATTERN_INCLUDE_RED = BExImageServices.SAPLoadIconIfNeededReturningIndex(90, "ICON_PATTERN_INCLUDE_RED")
			End If
			Return smICON_PATTERN_INCLUDE_RED
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_PATTERN_EXCLUDE_RED Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_PATTERN_EXCLUDE_RED <br/>
	'''   <b>Status: </b>P<br/>
	'''   <b>Comment: </b>Excluding common patterns<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_PATTERN_EXCLUDE_RED() As Integer
		Get
			If smICON_PATTERN_EXCLUDE_RED = -1 Then
				smICON_PATTERN_EXCLUDE_RED = BExImageServices.SAPLoadIconIfNeededReturningIndex(91, "ICON_PATTERN_EXCLUDE_RED")
			End If
			Return smICON_PATTERN_EXCLUDE_RED
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_SYSTEM_OKAY Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_SYSTEM_OKAY <br/>
	'''   <b>Status: </b>P<br/>
	'''   <b>Comment: </b>UEM Enter<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_SYSTEM_OKAY() As Integer
		Get
			' The ICON_SYSTEM_ names are loaded apart from the look-alike icons near the top.
			' ICON_SYSTEM_OKAY is 92 against ICON_OKAY at 31, ICON_SYSTEM_CANCEL is 96 against
			' ICON_CANCEL at 32, and ICON_SYSTEM_PRINT is 97 against ICON_PRINT at 33. Changing
			' one of each pair does not change the other.
			If smICON_SYSTEM_OKAY = -1 Then
				smICON_SYSTEM_OKAY = BExImageServices.SAPLoadIconIfNeededReturningIndex(92, "ICON_SYSTEM_OKAY")
			End If
			Return smICON_SYSTEM_OKAY
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_SYSTEM_SAVE Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_SYSTEM_SAVE <br/>
	'''   <b>Status: </b>P<br/>
	'''   <b>Comment: </b>UEM Save<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_SYSTEM_SAVE() As Integer
		Get
			' This returns the index from TLB_STD_SAVE with no load of its own, so it always shows
			' the same image as that toolbar icon. The loader numbering skips 93, between
			' ICON_SYSTEM_OKAY (92) and ICON_SYSTEM_BACK (94).
			Return TLB_STD_SAVE
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_SYSTEM_BACK Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_SYSTEM_BACK <br/>
	'''   <b>Status: </b>P<br/>
	'''   <b>Comment: </b>UEM Back<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_SYSTEM_BACK() As Integer
		Get
			If smICON_SYSTEM_BACK = -1 Then
				smICON_SYSTEM_BACK = BExImageServices.SAPLoadIconIfNeededReturningIndex(94, "ICON_SYSTEM_BACK")
			End If
			Return smICON_SYSTEM_BACK
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_SYSTEM_END Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_SYSTEM_END <br/>
	'''   <b>Status: </b>P<br/>
	'''   <b>Comment: </b>UEM End<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_SYSTEM_END() As Integer
		Get
			If smICON_SYSTEM_END = -1 Then
				smICON_SYSTEM_END = BExImageServices.SAPLoadIconIfNeededReturningIndex(95, "ICON_SYSTEM_END")
			End If
			Return smICON_SYSTEM_END
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_SYSTEM_CANCEL Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_SYSTEM_CANCEL <br/>
	'''   <b>Status: </b>P<br/>
	'''   <b>Comment: </b>UEM Cancel<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_SYSTEM_CANCEL() As Integer
		Get
			If smICON_SYSTEM_CANCEL = -1 Then
				smICON_SYSTEM_CANCEL = BExImageServices.SAPLoadIconIfNeededReturningIndex(96, "ICON_SYSTEM_CANCEL")
			End If
			Return smICON_SYSTEM_CANCEL
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_SYSTEM_PRINT Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_SYSTEM_PRINT <br/>
	'''   <b>Status: </b>P<br/>
	'''   <b>Comment: </b>UEM Print<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_SYSTEM_PRINT() As Integer
		Get
			If smICON_SYSTEM_PRINT = -1 Then
				smICON_SYSTEM_PRINT = BExImageServices.SAPLoadIconIfNeededReturningIndex(97, "ICON_SYSTEM_PRINT")
			End If
			Return smICON_SYSTEM_PRINT
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_OTHER_OBJECT Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_OTHER_OBJECT <br/>
	'''   <b>Status: </b>C<br/>
	'''   <b>Comment: </b>Other object<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_OTHER_OBJECT() As Integer
		Get
			If smICON_OTHER_OBJECT = -1 Then
				smICON_OTHER_OBJECT = BExImageServices.SAPLoadIconIfNeededReturningIndex(98, "ICON_OTHER_OBJECT")
			End If
			Return smICON_OTHER_OBJECT
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_PREVIOUS_OBJECT Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_PREVIOUS_OBJECT <br/>
	'''   <b>Status: </b>C<br/>
	'''   <b>Comment: </b>Last object<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_PREVIOUS_OBJECT() As Integer
		Get
			If smICON_PREVIOUS_OBJECT = -1 Then
				smICON_PREVIOUS_OBJECT = BExImageServices.SAPLoadIconIfNeededReturningIndex(99, "ICON_PREVIOUS_OBJECT")
			End If
			Return smICON_PREVIOUS_OBJECT
		End Get
	End Property

	''' <summary>
	'''   <b>ICON_NEXT_OBJECT Icon</b><br/><br/>
	'''   <b>Icon/Style Name: </b>ICON_NEXT_OBJECT <br/>
	'''   <b>Status: </b>C<br/>
	'''   <b>Comment: </b>Next object<br/>
	''' </summary>
	Public Shared ReadOnly Property ICON_NEXT_OBJECT() As Integer
		Get
			If smICON_NEXT_OBJECT = -1 Then
				' This is the highest number in the sequence, which runs from 0 to 100. The gaps
				' are at 34, 40, 43, 44 and 93, where the properties return shared toolbar icons
				' instead of loading their own.
				smICON_NEXT_OBJECT = BExImageServices.SAPLoadIconIfNeededReturningIndex(100, "ICON_NEXT_OBJECT")
			End If
			Return smICON_NEXT_OBJECT
		End Get
	End Property

	Public Shared ReadOnly Property ICON_SYSTEM_CUT() As Integer
		Get
			' This has no summary and no number in the loader sequence. It returns the index from
			' TLB_STD_CUT, so it adds no entry of its own and always matches that toolbar icon.
			Return TLB_STD_CUT
		End Get
	End Property

End Class
