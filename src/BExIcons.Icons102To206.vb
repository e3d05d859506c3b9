Partial Public Class BExIcons


    ''' <summary>
    ''' Each property returns a position in the shared image list. Most keep that position in a
    ''' matching smICON_ field after the first read. The rest return another member's index, and
    ''' keep no field of their own.
    ''' </summary>
    Public Shared ReadOnly Property ICON_SYSTEM_COPY() As Integer
        Get
            ' Loading happens only while the field holds -1, so the field must start at -1. Any
            ' other starting value would be returned as an index without the icon ever being
            ' requested from BExImageServices.
            If smICON_SYSTEM_COPY = -1 Then _
                smICON_SYSTEM_COPY = BExImageServices.SAPLoadIconIfNeededReturningIndex(102, "ICON_SYSTEM_COPY")
            ' If the loader hands back -1, the field stays at -1 and every later read calls the
            ' loader again. Any other returned value is kept and returned from then on.
            Return smICON_SYSTEM_COPY
        End Get
    End Property

    ''' <summary>
    ''' Paste does no load of its own and returns the same index as TLB_STD_PASTE, so any change to
    ''' that member changes this icon too. Number 103 is therefore never requested in this file.
    ''' </summary>
    Public Shared ReadOnly Property ICON_SYSTEM_PASTE() As Integer
        Get
            ' The value is TLB_STD_PASTE's result on this same read, not a copy taken earlier, so
            ' whatever that member returns on a given read is exactly what paste returns on that
            ' read.
            Return TLB_STD_PASTE
        End Get
    End Property

    ''' <summary>
    ''' Undo reuses TLB_STD_UNDO. Together with paste, this is why the numbers jump from 102 to 105.
    ''' </summary>
    Public Shared ReadOnly Property ICON_SYSTEM_UNDO() As Integer
        Get
            ' No smICON_SYSTEM_UNDO field is read or written here. Turning undo into a loading
            ' getter would need such a field, starting at -1, and a getter that asks for its own
            ' number.
            Return TLB_STD_UNDO
        End Get
    End Property

    ''' <summary>
    ''' Mark is the first entry after the two reused ones. It asks for 105, not 103.
    ''' </summary>
    Public Shared ReadOnly Property ICON_SYSTEM_MARK() As Integer
        Get
            ' Each getter uses a one-line If joined by the line continuation. A second statement
            ' added on a new line below it falls outside the If and runs on every read. Extra work
            ' for the first load needs a block If ... End If.
            If smICON_SYSTEM_MARK = -1 Then _
                smICON_SYSTEM_MARK = BExImageServices.SAPLoadIconIfNeededReturningIndex(105, "ICON_SYSTEM_MARK")
            ' If the loader answers 0 for 105, the field keeps 0 and every later read returns 0
            ' without a call, because only -1 triggers a load. A stored 0 is treated like any
            ' other index.
            Return smICON_SYSTEM_MARK
        End Get
    End Property

    ''' <summary>
    ''' For example, the first read passes 106 and keeps the returned index in smICON_FIRST_PAGE.
    ''' Every later read returns that index without calling the loader.
    ''' </summary>
    Public Shared ReadOnly Property ICON_FIRST_PAGE() As Integer
        Get
            ' Only the exact value -1 starts a load. A field holding -2 or any other negative
            ' number is returned as it stands, and the loader is not called again for 106.
            If smICON_FIRST_PAGE = -1 Then _
                smICON_FIRST_PAGE = BExImageServices.SAPLoadIconIfNeededReturningIndex(106, "ICON_FIRST_PAGE")
            ' A caller gets -1 here only while the most recent loader call for 106 has answered
            ' -1. Once a different value is stored, every read returns that value.
            Return smICON_FIRST_PAGE
        End Get
    End Property

    ''' <summary>
    ''' Previous page asks for 107 and keeps the answer in smICON_PREVIOUS_PAGE. It shares nothing
    ''' with ICON_FIRST_PAGE, so reading first page does not fill this field.
    ''' </summary>
    Public Shared ReadOnly Property ICON_PREVIOUS_PAGE() As Integer
        Get
            ' If the loader throws, the assignment never happens and the field keeps -1. The
            ' exception reaches whoever read the property, and the next read tries the load again.
            If smICON_PREVIOUS_PAGE = -1 Then _
                smICON_PREVIOUS_PAGE = BExImageServices.SAPLoadIconIfNeededReturningIndex(107, "ICON_PREVIOUS_PAGE")
            ' The property is Shared, so the field it reads is Shared too. There is one stored
            ' value for the whole class, not one per instance, and every caller sees it once it is
            ' set.
            Return smICON_PREVIOUS_PAGE
        End Get
    End Property

    ''' <summary>
    ''' Next page asks for 108, one above previous page's 107. The four page entries run from 106 to
    ''' 109 without a gap.
    ''' </summary>
    Public Shared ReadOnly Property ICON_NEXT_PAGE() As Integer
        Get
            ' The number and the name string are written separately in the call. Editing one does
            ' not change the other, so the two must be kept in step by hand when this getter is
            ' copied or edited.
            If smICON_NEXT_PAGE = -1 Then _
                smICON_NEXT_PAGE = BExImageServices.SAPLoadIconIfNeededReturningIndex(108, "ICON_NEXT_PAGE")
            Return smICON_NEXT_PAGE
        End Get
    End Property

    ''' <summary>
    ''' Last page closes the page group at 109, and the create-mode entry follows at 110.
    ''' </summary>
    Public Shared ReadOnly Property ICON_LAST_PAGE() As Integer
        Get
            If smICON_LAST_PAGE = -1 Then _
                smICON_LAST_PAGE = BExImageServices.SAPLoadIconIfNeededReturningIndex(109, "ICON_LAST_PAGE")
            Return smICON_LAST_PAGE
        End Get
    End Property

    ''' <summary>
    ''' Create mode asks for 110 and delete mode for 111. Each has its own field, so showing both
    ''' costs two loader calls on first use and none afterwards.
    ''' </summary>
    Public Shared ReadOnly Property ICON_SYSTEM_MODUS_CREATE() As Integer
        Get
            If smICON_SYSTEM_MODUS_CREATE = -1 Then _
                smICON_SYSTEM_MODUS_CREATE = BExImageServices.SAPLoadIconIfNeededReturningIndex(110, "ICON_SYSTEM_MODUS_CREATE")
            Return smICON_SYSTEM_MODUS_CREATE
        End Get
    End Property

    Public Shared ReadOnly Property ICON_SYSTEM_MODUS_DELETE() As Integer
        Get
            ' Delete mode's check reads only smICON_SYSTEM_MODUS_DELETE. A value already stored
            ' for create mode does not satisfy it.
            If smICON_SYSTEM_MODUS_DELETE = -1 Then _
                smICON_SYSTEM_MODUS_DELETE = BExImageServices.SAPLoadIconIfNeededReturningIndex(111, "ICON_SYSTEM_MODUS_DELETE")
            Return smICON_SYSTEM_MODUS_DELETE
        End Get
    End Property

    ''' <summary>
    ''' User menu at 112 is the last loading entry before help, which returns WAD_HELP instead of
    ''' asking for 113.
    ''' </summary>
    Public Shared ReadOnly Property ICON_SYSTEM_USERMENU() As Integer
        Get
            If smICON_SYSTEM_USERMENU = -1 Then _
                smICON_SYSTEM_USERMENU = BExImageServices.SAPLoadIconIfNeededReturningIndex(112, "ICON_SYSTEM_USERMENU")
            Return smICON_SYSTEM_USERMENU
        End Get
    End Property

    ''' <summary>
    ''' Help returns WAD_HELP, the same member ICON_SYSTEM_EXTENDED_HELP returns, so the two entries
    ''' always show one image. Number 113 is not requested.
    ''' </summary>
    Public Shared ReadOnly Property ICON_SYSTEM_HELP() As Integer
        Get
            ' Nothing is cached here. Whatever WAD_HELP does on read happens on every read of this
            ' property.
            Return WAD_HELP
        End Get
    End Property

    ''' <summary>
    ''' Table settings resumes loading at 114, right after the help entry's unrequested 113.
    ''' </summary>
    Public Shared ReadOnly Property ICON_TABLE_SETTINGS() As Integer
        Get
            ' Nothing in this file loads ahead of need. The loader is reached only from inside a
            ' getter, so an entry that is never read is never requested here.
            If smICON_TABLE_SETTINGS = -1 Then _
                smICON_TABLE_SETTINGS = BExImageServices.SAPLoadIconIfNeededReturningIndex(114, "ICON_TABLE_SETTINGS")
            Return smICON_TABLE_SETTINGS
        End Get
    End Property

    ''' <summary>
    ''' Replace asks for 115. The check entry after it reuses a toolbar index, so the next number
    ''' this file loads after 115 is 117.
    ''' </summary>
    Public Shared ReadOnly Property ICON_REPLACE() As Integer
        Get
            If smICON_REPLACE = -1 Then _
                smICON_REPLACE = BExImageServices.SAPLoadIconIfNeededReturningIndex(115, "ICON_REPLACE")
            Return smICON_REPLACE
        End Get
    End Property

    ''' <summary>
    ''' ICON_CHECK reuses TLB_STD_CHECK, and 116 is not requested.
    ''' </summary>
    Public Shared ReadOnly Property ICON_CHECK() As Integer
        Get
            ' Check hands back TLB_STD_CHECK unchanged. If that member yields -1, ICON_CHECK
            ' yields -1 as well, with no retry or field of its own.
            Return TLB_STD_CHECK
        End Get
    End Property

    ''' <summary>
    ''' Generate at 117 restarts the run of loading entries after the unrequested 116, and the run
    ''' continues without a gap up to 125.
    ''' </summary>
    Public Shared ReadOnly Property ICON_GENERATE() As Integer
        Get
            If smICON_GENERATE = -1 Then _
                smICON_GENERATE = BExImageServices.SAPLoadIconIfNeededReturningIndex(117, "ICON_GENERATE")
            Return smICON_GENERATE
        End Get
    End Property

    ''' <summary>
    ''' Reference list asks for 118. Its first read costs one loader call; every later read costs
    ''' one comparison and one field read.
    ''' </summary>
    Public Shared ReadOnly Property ICON_REFERENCE_LIST() As Integer
        Get
            If smICON_REFERENCE_LIST = -1 Then _
                smICON_REFERENCE_LIST = BExImageServices.SAPLoadIconIfNeededReturningIndex(118, "ICON_REFERENCE_LIST")
            Return smICON_REFERENCE_LIST
        End Get
    End Property

    ''' <summary>
    ''' Stack asks for 119 and keeps its own field, so a failed load here leaves the neighbouring
    ''' entries untouched.
    ''' </summary>
    Public Shared ReadOnly Property ICON_STACK() As Integer
        Get
            If smICON_STACK = -1 Then _
                smICON_STACK = BExImageServices.SAPLoadIconIfNeededReturningIndex(119, "ICON_STACK")
            Return smICON_STACK
        End Get
    End Property

    ''' <summary>
    ''' Activate asks for 120. A returned -1 is not stored as a result, so the next read of
    ''' ICON_ACTIVATE calls the loader with 120 again.
    ''' </summary>
    Public Shared ReadOnly Property ICON_ACTIVATE() As Integer
        Get
            If smICON_ACTIVATE = -1 Then _
                smICON_ACTIVATE = BExImageServices.SAPLoadIconIfNeededReturningIndex(120, "ICON_ACTIVATE")
            Return smICON_ACTIVATE
        End Get
    End Property

    ''' <summary>
    ''' Icon list asks for 121, the last number before the sort pair at 122 and 123.
    ''' </summary>
    Public Shared ReadOnly Property ICON_ICON_LIST() As Integer
        Get
            If smICON_ICON_LIST = -1 Then _
                smICON_ICON_LIST = BExImageServices.SAPLoadIconIfNeededReturningIndex(121, "ICON_ICON_LIST")
            Return smICON_ICON_LIST
        End Get
    End Property


    ''' <summary>
    ''' Sort up (122) and sort down (123) keep separate fields. Reading one leaves the other at -1
    ''' until it is read.
    ''' </summary>
    Public Shared ReadOnly Property ICON_SORT_UP() As Integer
        Get
            If smICON_SORT_UP = -1 Then _
                smICON_SORT_UP = BExImageServices.SAPLoadIconIfNeededReturningIndex(122, "ICON_SORT_UP")
            Return smICON_SORT_UP
        End Get
    End Property

    Public Shared ReadOnly Property ICON_SORT_DOWN() As Integer
        Get
            ' Sort down's check reads only smICON_SORT_DOWN. Its -1 test is unaffected by whatever
            ' sort up has stored.
            If smICON_SORT_DOWN = -1 Then _
                smICON_SORT_DOWN = BExImageServices.SAPLoadIconIfNeededReturningIndex(123, "ICON_SORT_DOWN")
            Return smICON_SORT_DOWN
        End Get
    End Property

    ''' <summary>
    ''' Layout control at 124 and convert at 125 come just before the toggle entry, which asks for
    ''' no number of its own, so 126 is skipped.
    ''' </summary>
    Public Shared ReadOnly Property ICON_LAYOUT_CONTROL() As Integer
        Get
            If smICON_LAYOUT_CONTROL = -1 Then _
                smICON_LAYOUT_CONTROL = BExImageServices.SAPLoadIconIfNeededReturningIndex(124, "ICON_LAYOUT_CONTROL")
            Return smICON_LAYOUT_CONTROL
        End Get
    End Property

    Public Shared ReadOnly Property ICON_CONVERT() As Integer
        Get
            If smICON_CONVERT = -1 Then _
                smICON_CONVERT = BExImageServices.SAPLoadIconIfNeededReturningIndex(125, "ICON_CONVERT")
            Return smICON_CONVERT
        End Get
    End Property

    ''' <summary>
    ''' Both this entry and ICON_RENAME return WAD_RENAME, so callers cannot tell the two apart by
    ''' index. Number 126 is not requested.
    ''' </summary>
    Public Shared ReadOnly Property ICON_TOGGLE_DISPLAY_CHANGE() As Integer
        Get
            ' No load runs here. The index is whatever WAD_RENAME produces on this read, so this
            ' entry and ICON_RENAME return equal values whenever WAD_RENAME answers the same on
            ' both reads.
            Return WAD_RENAME
        End Get
    End Property

    ''' <summary>
    ''' Set state at 127 resumes the count after the unrequested 126.
    ''' </summary>
    Public Shared ReadOnly Property ICON_SET_STATE() As Integer
        Get
            If smICON_SET_STATE = -1 Then _
                smICON_SET_STATE = BExImageServices.SAPLoadIconIfNeededReturningIndex(127, "ICON_SET_STATE")
            Return smICON_SET_STATE
        End Get
    End Property

    ''' <summary>
    ''' Previous node asks for 128 and next node for 129. Neither field feeds the other, so each
    ''' pays its own first-load call.
    ''' </summary>
    Public Shared ReadOnly Property ICON_PREVIOUS_NODE() As Integer
        Get
            If smICON_PREVIOUS_NODE = -1 Then _
                smICON_PREVIOUS_NODE = BExImageServices.SAPLoadIconIfNeededReturningIndex(128, "ICON_PREVIOUS_NODE")
            Return smICON_PREVIOUS_NODE
        End Get
    End Property

    Public Shared ReadOnly Property ICON_NEXT_NODE() As Integer
        Get
            If smICON_NEXT_NODE = -1 Then _
                smICON_NEXT_NODE = BExImageServices.SAPLoadIconIfNeededReturningIndex(129, "ICON_NEXT_NODE")
            Return smICON_NEXT_NODE
        End Get
    End Property

    ''' <summary>
    ''' Tree asks for 130 and keeps the result in smICON_TREE for all later reads.
    ''' </summary>
    Public Shared ReadOnly Property ICON_TREE() As Integer
        Get
            If smICON_TREE = -1 Then _
                smICON_TREE = BExImageServices.SAPLoadIconIfNeededReturningIndex(130, "ICON_TREE")
            Return smICON_TREE
        End Get
    End Property

    ''' <summary>
    ''' Insert relation asks for 131. Cut relation further down asks for 183 with its own field, and
    ''' nothing links the two.
    ''' </summary>
    Public Shared ReadOnly Property ICON_INSERT_RELATION() As Integer
        Get
            If smICON_INSERT_RELATION = -1 Then _
                smICON_INSERT_RELATION = BExImageServices.SAPLoadIconIfNeededReturningIndex(131, "ICON_INSERT_RELATION")
            Return smICON_INSERT_RELATION
        End Get
    End Property

    ''' <summary>
    ''' Final date asks for 132. As with every loading getter here, the name string passed alongside
    ''' is the property's own name.
    ''' </summary>
    Public Shared ReadOnly Property ICON_FINAL_DATE() As Integer
        Get
            If smICON_FINAL_DATE = -1 Then _
                smICON_FINAL_DATE = BExImageServices.SAPLoadIconIfNeededReturningIndex(132, "ICON_FINAL_DATE")
            Return smICON_FINAL_DATE
        End Get
    End Property


    ''' <summary>
    ''' Header at 133 is the last entry before overview, which returns TLB_WAD_OVERVIEW, so 134 is
    ''' skipped.
    ''' </summary>
    Public Shared ReadOnly Property ICON_HEADER() As Integer
        Get
            If smICON_HEADER = -1 Then _
                smICON_HEADER = BExImageServices.SAPLoadIconIfNeededReturningIndex(133, "ICON_HEADER")
            Return smICON_HEADER
        End Get
    End Property

    ''' <summary>
    ''' Overview reuses TLB_WAD_OVERVIEW, and 134 is not requested.
    ''' </summary>
    Public Shared ReadOnly Property ICON_OVERVIEW() As Integer
        Get
            ' Overview holds no cached value of its own. Any cost of reading TLB_WAD_OVERVIEW is
            ' paid on every read of this property.
            Return TLB_WAD_OVERVIEW
        End Get
    End Property

    ''' <summary>
    ''' Detail at 135 opens the longest gap-free run in the file. The 24 getters from 135 to 158
    ''' each request the next number, and none of them reuses another member.
    ''' </summary>
    Public Shared ReadOnly Property ICON_DETAIL() As Integer
        Get
            If smICON_DETAIL = -1 Then _
                smICON_DETAIL = BExImageServices.SAPLoadIconIfNeededReturningIndex(135, "ICON_DETAIL")
            Return smICON_DETAIL
        End Get
    End Property

    ''' <summary>
    ''' Expand asks for 136 and collapse for 137. The two are separate fields, so one can hold a
    ''' stored index while the other is still -1.
    ''' </summary>
    Public Shared ReadOnly Property ICON_EXPAND() As Integer
        Get
            If smICON_EXPAND = -1 Then _
                smICON_EXPAND = BExImageServices.SAPLoadIconIfNeededReturningIndex(136, "ICON_EXPAND")
            Return smICON_EXPAND
        End Get
    End Property

    Public Shared ReadOnly Property ICON_COLLAPSE() As Integer
        Get
            If smICON_COLLAPSE = -1 Then _
                smICON_COLLAPSE = BExImageServices.SAPLoadIconIfNeededReturningIndex(137, "ICON_COLLAPSE")
            Return smICON_COLLAPSE
        End Get
    End Property

    ''' <summary>
    ''' Breakpoint asks for 138. The loader is only reached when the field equals -1, so a stored
    ''' 138-result is returned as it is.
    ''' </summary>
    Public Shared ReadOnly Property ICON_BREAKPOINT() As Integer
        Get
            If smICON_BREAKPOINT = -1 Then _
                smICON_BREAKPOINT = BExImageServices.SAPLoadIconIfNeededReturningIndex(138, "ICON_BREAKPOINT")
            Return smICON_BREAKPOINT
        End Get
    End Property

    Public Shared ReadOnly Property ICON_FOREIGN_KEY() As Integer
        Get
            If smICON_FOREIGN_KEY = -1 Then _
                smICON_FOREIGN_KEY = BExImageServices.SAPLoadIconIfNeededReturningIndex(139, "ICON_FOREIGN_KEY")
            Return smICON_FOREIGN_KEY
        End Get
    End Property

    ''' <summary>
    ''' List asks for 140. It is a different entry from ICON_ICON_LIST at 121, with a different
    ''' field and a different number.
    ''' </summary>
    Public Shared ReadOnly Property ICON_LIST() As Integer
        Get
            If smICON_LIST = -1 Then _
                smICON_LIST = BExImageServices.SAPLoadIconIfNeededReturningIndex(140, "ICON_LIST")
            Return smICON_LIST
        End Get
    End Property

    ''' <summary>
    ''' Close asks for 141 on its first read and returns the stored result afterwards.
    ''' </summary>
    Public Shared ReadOnly Property ICON_CLOSE() As Integer
        Get
            If smICON_CLOSE = -1 Then _
                smICON_CLOSE = BExImageServices.SAPLoadIconIfNeededReturningIndex(141, "ICON_CLOSE")
            Return smICON_CLOSE
        End Get
    End Property

    Public Shared ReadOnly Property ICON_POSITION() As Integer
        Get
            If smICON_POSITION = -1 Then _
                smICON_POSITION = BExImageServices.SAPLoadIconIfNeededReturningIndex(142, "ICON_POSITION")
            Return smICON_POSITION
        End Get
    End Property

    ''' <summary>
    ''' Sum asks for 143. If the loader keeps answering -1, every read repeats the call with 143 and
    ''' the same name.
    ''' </summary>
    Public Shared ReadOnly Property ICON_SUM() As Integer
        Get
            If smICON_SUM = -1 Then _
                smICON_SUM = BExImageServices.SAPLoadIconIfNeededReturningIndex(143, "ICON_SUM")
            Return smICON_SUM
        End Get
    End Property

    Public Shared ReadOnly Property ICON_MOVE() As Integer
        Get
            If smICON_MOVE = -1 Then _
                smICON_MOVE = BExImageServices.SAPLoadIconIfNeededReturningIndex(144, "ICON_MOVE")
            Return smICON_MOVE
        End Get
    End Property

    ''' <summary>
    ''' Retrieve at 145 and refresh at 146 are adjacent but independent: reading one never fills the
    ''' other's field.
    ''' </summary>
    Public Shared ReadOnly Property ICON_RETRIEVE() As Integer
        Get
            If smICON_RETRIEVE = -1 Then _
                smICON_RETRIEVE = BExImageServices.SAPLoadIconIfNeededReturningIndex(145, "ICON_RETRIEVE")
            Return smICON_RETRIEVE
        End Get
    End Property

    Public Shared ReadOnly Property ICON_REFRESH() As Integer
        Get
            If smICON_REFRESH = -1 Then _
                smICON_REFRESH = BExImageServices.SAPLoadIconIfNeededReturningIndex(146, "ICON_REFRESH")
            Return smICON_REFRESH
        End Get
    End Property

    Public Shared ReadOnly Property ICON_SKIP() As Integer
        Get
            If smICON_SKIP = -1 Then _
                smICON_SKIP = BExImageServices.SAPLoadIconIfNeededReturningIndex(147, "ICON_SKIP")
            Return smICON_SKIP
        End Get
    End Property

    ''' <summary>
    ''' System settings asks for 148 and is separate from table settings at 114.
    ''' </summary>
    Public Shared ReadOnly Property ICON_SYSTEM_SETTINGS() As Integer
        Get
            If smICON_SYSTEM_SETTINGS = -1 Then _
                smICON_SYSTEM_SETTINGS = BExImageServices.SAPLoadIconIfNeededReturningIndex(148, "ICON_SYSTEM_SETTINGS")
            Return smICON_SYSTEM_SETTINGS
        End Get
    End Property

    Public Shared ReadOnly Property ICON_TOOLS() As Integer
        Get
            If smICON_TOOLS = -1 Then _
                smICON_TOOLS = BExImageServices.SAPLoadIconIfNeededReturningIndex(149, "ICON_TOOLS")
            Return smICON_TOOLS
        End Get
    End Property

    ''' <summary>
    ''' Compare asks for 150. Loading is deferred until this getter is read, so the cost is paid
    ''' only by code that uses this entry.
    ''' </summary>
    Public Shared ReadOnly Property ICON_COMPARE() As Integer
        Get
            If smICON_COMPARE = -1 Then _
                smICON_COMPARE = BExImageServices.SAPLoadIconIfNeededReturningIndex(150, "ICON_COMPARE")
            Return smICON_COMPARE
        End Get
    End Property

    Public Shared ReadOnly Property ICON_SHORT_MESSAGE() As Integer
        Get
            If smICON_SHORT_MESSAGE = -1 Then _
                smICON_SHORT_MESSAGE = BExImageServices.SAPLoadIconIfNeededReturningIndex(151, "ICON_SHORT_MESSAGE")
            Return smICON_SHORT_MESSAGE
        End Get
    End Property

    ''' <summary>
    ''' Import asks for 152 and export for 153, each with its own field and first-load call.
    ''' </summary>
    Public Shared ReadOnly Property ICON_IMPORT() As Integer
        Get
            If smICON_IMPORT = -1 Then _
                smICON_IMPORT = BExImageServices.SAPLoadIconIfNeededReturningIndex(152, "ICON_IMPORT")
            Return smICON_IMPORT
        End Get
    End Property

    Public Shared ReadOnly Property ICON_EXPORT() As Integer
        Get
            If smICON_EXPORT = -1 Then _
                smICON_EXPORT = BExImageServices.SAPLoadIconIfNeededReturningIndex(153, "ICON_EXPORT")
            Return smICON_EXPORT
        End Get
    End Property

    Public Shared ReadOnly Property ICON_TRANSPORT() As Integer
        Get
            If smICON_TRANSPORT = -1 Then _
                smICON_TRANSPORT = BExImageServices.SAPLoadIconIfNeededReturningIndex(154, "ICON_TRANSPORT")
            Return smICON_TRANSPORT
        End Get
    End Property

    ''' <summary>
    ''' Select all asks for 155, select block for 156 and deselect all for 157. Those are three
    ''' fields and three separate loads.
    ''' </summary>
    Public Shared ReadOnly Property ICON_SELECT_ALL() As Integer
        Get
            If smICON_SELECT_ALL = -1 Then _
                smICON_SELECT_ALL = BExImageServices.SAPLoadIconIfNeededReturningIndex(155, "ICON_SELECT_ALL")
            Return smICON_SELECT_ALL
        End Get
    End Property


    Public Shared ReadOnly Property ICON_SELECT_BLOCK() As Integer
        Get
            If smICON_SELECT_BLOCK = -1 Then _
                smICON_SELECT_BLOCK = BExImageServices.SAPLoadIconIfNeededReturningIndex(156, "ICON_SELECT_BLOCK")
            Return smICON_SELECT_BLOCK
        End Get
    End Property

    Public Shared ReadOnly Property ICON_DESELECT_ALL() As Integer
        Get
            If smICON_DESELECT_ALL = -1 Then _
                smICON_DESELECT_ALL = BExImageServices.SAPLoadIconIfNeededReturningIndex(157, "ICON_DESELECT_ALL")
            Return smICON_DESELECT_ALL
        End Get
    End Property

    ''' <summary>
    ''' Search next at 158 ends the gap-free run that began at 135. Rename, right after it, requests
    ''' nothing, so 159 is skipped.
    ''' </summary>
    Public Shared ReadOnly Property ICON_SEARCH_NEXT() As Integer
        Get
            If smICON_SEARCH_NEXT = -1 Then _
                smICON_SEARCH_NEXT = BExImageServices.SAPLoadIconIfNeededReturningIndex(158, "ICON_SEARCH_NEXT")
            Return smICON_SEARCH_NEXT
        End Get
    End Property

    ''' <summary>
    ''' Rename returns the same index as ICON_TOGGLE_DISPLAY_CHANGE. Number 159 is not requested.
    ''' </summary>
    Public Shared ReadOnly Property ICON_RENAME() As Integer
        Get
            ' WAD_RENAME is read afresh on each call. Both rename entries therefore follow any
            ' change in what that member returns, with no stale copy kept here.
            Return WAD_RENAME
        End Get
    End Property

    ''' <summary>
    ''' Filter at 160 picks up the count again after rename's unrequested 159.
    ''' </summary>
    Public Shared ReadOnly Property ICON_FILTER() As Integer
        Get
            If smICON_FILTER = -1 Then _
                smICON_FILTER = BExImageServices.SAPLoadIconIfNeededReturningIndex(160, "ICON_FILTER")
            Return smICON_FILTER
        End Get
    End Property

    ''' <summary>
    ''' Next hierarchy level asks for 161 and previous hierarchy level for 162. Their order here is
    ''' the reverse of the page and node pairs, where previous comes first.
    ''' </summary>
    Public Shared ReadOnly Property ICON_NEXT_HIERARCHY_LEVEL() As Integer
        Get
            If smICON_NEXT_HIERARCHY_LEVEL = -1 Then _
                smICON_NEXT_HIERARCHY_LEVEL = BExImageServices.SAPLoadIconIfNeededReturningIndex(161, "ICON_NEXT_HIERARCHY_LEVEL")
            Return smICON_NEXT_HIERARCHY_LEVEL
        End Get
    End Property

    Public Shared ReadOnly Property ICON_PREVIOUS_HIERARCHY_LEVEL() As Integer
        Get
            If smICON_PREVIOUS_HIERARCHY_LEVEL = -1 Then _
                smICON_PREVIOUS_HIERARCHY_LEVEL = BExImageServices.SAPLoadIconIfNeededReturningIndex(162, "ICON_PREVIOUS_HIERARCHY_LEVEL")
            Return smICON_PREVIOUS_HIERARCHY_LEVEL
        End Get
    End Property

    ''' <summary>
    ''' Possible entries at 163 is followed by intensify, which loads nothing, so 164 is skipped.
    ''' </summary>
    Public Shared ReadOnly Property ICON_SYSTEM_POSSIBLE_ENTRIES() As Integer
        Get
            If smICON_SYSTEM_POSSIBLE_ENTRIES = -1 Then _
                smICON_SYSTEM_POSSIBLE_ENTRIES = BExImageServices.SAPLoadIconIfNeededReturningIndex(163, "ICON_SYSTEM_POSSIBLE_ENTRIES")
            Return smICON_SYSTEM_POSSIBLE_ENTRIES
        End Get
    End Property

    ''' <summary>
    ''' Intensify returns TLB_FMT_FILL_COLOR's index instead of loading. Number 164 is not
    ''' requested.
    ''' </summary>
    Public Shared ReadOnly Property ICON_INTENSIFY() As Integer
        Get
            ' Intensify's value is exactly TLB_FMT_FILL_COLOR's value on that read. No -1 test or
            ' field stands between the two.
            Return TLB_FMT_FILL_COLOR
        End Get
    End Property

    ''' <summary>
    ''' Personal help loads 165 into its own field, unlike ICON_SYSTEM_HELP and
    ''' ICON_SYSTEM_EXTENDED_HELP, which both return WAD_HELP.
    ''' </summary>
    Public Shared ReadOnly Property ICON_PERSONAL_HELP() As Integer
        Get
            If smICON_PERSONAL_HELP = -1 Then _
                smICON_PERSONAL_HELP = BExImageServices.SAPLoadIconIfNeededReturningIndex(165, "ICON_PERSONAL_HELP")
            Return smICON_PERSONAL_HELP
        End Get
    End Property


    ''' <summary>
    ''' Variable at 166 comes just before the four local entries at 167 to 170.
    ''' </summary>
    Public Shared ReadOnly Property ICON_VARIABLE() As Integer
        Get
            If smICON_VARIABLE = -1 Then _
                smICON_VARIABLE = BExImageServices.SAPLoadIconIfNeededReturningIndex(166, "ICON_VARIABLE")
            Return smICON_VARIABLE
        End Get
    End Property

    ''' <summary>
    ''' The four local entries (167 to 170) each load separately, even where a non-local entry of
    ''' similar name reuses another member.
    ''' </summary>
    Public Shared ReadOnly Property ICON_SYSTEM_LOCAL_CUT() As Integer
        Get
            ' Local cut asks for 167. If the loader answers -1, each read repeats the call with
            ' 167 until a different value comes back.
            If smICON_SYSTEM_LOCAL_CUT = -1 Then _
                smICON_SYSTEM_LOCAL_CUT = BExImageServices.SAPLoadIconIfNeededReturningIndex(167, "ICON_SYSTEM_LOCAL_CUT")
            Return smICON_SYSTEM_LOCAL_CUT
        End Get
    End Property

    ''' <summary>
    ''' Local copy loads its own image (168) with its own cached field, apart from ICON_SYSTEM_COPY
    ''' at 102. Reading one never loads the other.
    ''' </summary>
    Public Shared ReadOnly Property ICON_SYSTEM_LOCAL_COPY() As Integer
        Get
            If smICON_SYSTEM_LOCAL_COPY = -1 Then _
                smICON_SYSTEM_LOCAL_COPY = BExImageServices.SAPLoadIconIfNeededReturningIndex(168, "ICON_SYSTEM_LOCAL_COPY")
            Return smICON_SYSTEM_LOCAL_COPY
        End Get
    End Property

    ''' <summary>
    ''' Unlike ICON_SYSTEM_PASTE, which reuses a toolbar image, local paste loads 169. The two paste
    ''' entries can therefore differ in index.
    ''' </summary>
    Public Shared ReadOnly Property ICON_SYSTEM_LOCAL_PASTE() As Integer
        Get
            If smICON_SYSTEM_LOCAL_PASTE = -1 Then _
                smICON_SYSTEM_LOCAL_PASTE = BExImageServices.SAPLoadIconIfNeededReturningIndex(169, "ICON_SYSTEM_LOCAL_PASTE")
            Return smICON_SYSTEM_LOCAL_PASTE
        End Get
    End Property

    ''' <summary>
    ''' Local mark asks for 170, a different number from ICON_SYSTEM_MARK's 105. The two fields
    ''' never feed each other.
    ''' </summary>
    Public Shared ReadOnly Property ICON_SYSTEM_LOCAL_MARK() As Integer
        Get
            If smICON_SYSTEM_LOCAL_MARK = -1 Then _
                smICON_SYSTEM_LOCAL_MARK = BExImageServices.SAPLoadIconIfNeededReturningIndex(170, "ICON_SYSTEM_LOCAL_MARK")
            Return smICON_SYSTEM_LOCAL_MARK
        End Get
    End Property

    ''' <summary>
    ''' Redo reuses TLB_STD_REDO, just as undo reuses TLB_STD_UNDO. Number 171 is not requested.
    ''' </summary>
    Public Shared ReadOnly Property ICON_SYSTEM_REDO() As Integer
        Get
            ' Together with ICON_CHECK, four entries here defer to TLB_STD_ members: paste, undo,
            ' redo and check. None of them keeps a field.
            Return TLB_STD_REDO
        End Get
    End Property

    ''' <summary>
    ''' Business navigation process at 172 starts the run of ten such entries, 172 to 181, that
    ''' follows redo's unrequested 171.
    ''' </summary>
    Public Shared ReadOnly Property ICON_BUSINAV_PROCESS() As Integer
        Get
            If smICON_BUSINAV_PROCESS = -1 Then _
                smICON_BUSINAV_PROCESS = BExImageServices.SAPLoadIconIfNeededReturningIndex(172, "ICON_BUSINAV_PROCESS")
            Return smICON_BUSINAV_PROCESS
        End Get
    End Property

    Public Shared ReadOnly Property ICON_BUSINAV_PROCESSMATRIX() As Integer
        Get
            If smICON_BUSINAV_PROCESSMATRIX = -1 Then _
                smICON_BUSINAV_PROCESSMATRIX = BExImageServices.SAPLoadIconIfNeededReturningIndex(173, "ICON_BUSINAV_PROCESSMATRIX")
            Return smICON_BUSINAV_PROCESSMATRIX
        End Get
    End Property

    Public Shared ReadOnly Property ICON_BUSINAV_SYSORGI() As Integer
        Get
            If smICON_BUSINAV_SYSORGI = -1 Then _
                smICON_BUSINAV_SYSORGI = BExImageServices.SAPLoadIconIfNeededReturningIndex(174, "ICON_BUSINAV_SYSORGI")
            Return smICON_BUSINAV_SYSORGI
        End Get
    End Property

    ''' <summary>
    ''' Scenario asks for 175. The name string passed is copied exactly from the property name,
    ''' including its spelling.
    ''' </summary>
    Public Shared ReadOnly Property ICON_BUSINAV_SZENARIO() As Integer
        Get
            If smICON_BUSINAV_SZENARIO = -1 Then _
                smICON_BUSINAV_SZENARIO = BExImageServices.SAPLoadIconIfNeededReturningIndex(175, "ICON_BUSINAV_SZENARIO")
            Return smICON_BUSINAV_SZENARIO
        End Get
    End Property

    Public Shared ReadOnly Property ICON_BUSINAV_OBJECTS() As Integer
        Get
            If smICON_BUSINAV_OBJECTS = -1 Then _
                smICON_BUSINAV_OBJECTS = BExImageServices.SAPLoadIconIfNeededReturningIndex(176, "ICON_BUSINAV_OBJECTS")
            Return smICON_BUSINAV_OBJECTS
        End Get
    End Property

    Public Shared ReadOnly Property ICON_BUSINAV_INFODIAG() As Integer
        Get
            If smICON_BUSINAV_INFODIAG = -1 Then _
                smICON_BUSINAV_INFODIAG = BExImageServices.SAPLoadIconIfNeededReturningIndex(177, "ICON_BUSINAV_INFODIAG")
            Return smICON_BUSINAV_INFODIAG
        End Get
    End Property

    ''' <summary>
    ''' Entity asks for 178, three numbers before data model at 181 closes the business navigation
    ''' run.
    ''' </summary>
    Public Shared ReadOnly Property ICON_BUSINAV_ENTITY() As Integer
        Get
            If smICON_BUSINAV_ENTITY = -1 Then _
                smICON_BUSINAV_ENTITY = BExImageServices.SAPLoadIconIfNeededReturningIndex(178, "ICON_BUSINAV_ENTITY")
            Return smICON_BUSINAV_ENTITY
        End Get
    End Property
    ''' <summary>
    ''' The business navigation entries from 172 to 181 each keep their own field; none of them
    ''' reuses another member's index.
    ''' </summary>
    Public Shared ReadOnly Property ICON_BUSINAV_PROC_EXIST() As Integer
        Get
            If smICON_BUSINAV_PROC_EXIST = -1 Then _
                smICON_BUSINAV_PROC_EXIST = BExImageServices.SAPLoadIconIfNeededReturningIndex(179, "ICON_BUSINAV_PROC_EXIST")
            Return smICON_BUSINAV_PROC_EXIST
        End Get
    End Property
    Public Shared ReadOnly Property ICON_BUSINAV_COMMDIAG() As Integer
        Get
            If smICON_BUSINAV_COMMDIAG = -1 Then _
                smICON_BUSINAV_COMMDIAG = BExImageServices.SAPLoadIconIfNeededReturningIndex(180, "ICON_BUSINAV_COMMDIAG")
            Return smICON_BUSINAV_COMMDIAG
        End Get
    End Property
    Public Shared ReadOnly Property ICON_BUSINAV_DATAMODEL() As Integer
        Get
            If smICON_BUSINAV_DATAMODEL = -1 Then _
                smICON_BUSINAV_DATAMODEL = BExImageServices.SAPLoadIconIfNeededReturningIndex(181, "ICON_BUSINAV_DATAMODEL")
            Return smICON_BUSINAV_DATAMODEL
        End Get
    End Property
    ''' <summary>
    ''' Align at 182 continues straight after data model's 181, with no reused entry in between.
    ''' </summary>
    Public Shared ReadOnly Property ICON_ALIGN() As Integer
        Get
            If smICON_ALIGN = -1 Then _
                smICON_ALIGN = BExImageServices.SAPLoadIconIfNeededReturningIndex(182, "ICON_ALIGN")
            Return smICON_ALIGN
        End Get
    End Property

    ''' <summary>
    ''' Cut relation asks for 183, independent of insert relation's 131 and of the local cut entry's
    ''' 167.
    ''' </summary>
    Public Shared ReadOnly Property ICON_CUT_RELATION() As Integer
        Get
            If smICON_CUT_RELATION = -1 Then _
                smICON_CUT_RELATION = BExImageServices.SAPLoadIconIfNeededReturningIndex(183, "ICON_CUT_RELATION")
            Return smICON_CUT_RELATION
        End Get
    End Property

    ''' <summary>
    ''' Fix column asks for 184 and release column for 185. Each keeps its own field, so fixing and
    ''' releasing each have a separate first load.
    ''' </summary>
    Public Shared ReadOnly Property ICON_FIX_COLUMN() As Integer
        Get
            If smICON_FIX_COLUMN = -1 Then _
                smICON_FIX_COLUMN = BExImageServices.SAPLoadIconIfNeededReturningIndex(184, "ICON_FIX_COLUMN")
            Return smICON_FIX_COLUMN
        End Get
    End Property

    Public Shared ReadOnly Property ICON_RELEASE_COLUMN() As Integer
        Get
            If smICON_RELEASE_COLUMN = -1 Then _
                smICON_RELEASE_COLUMN = BExImageServices.SAPLoadIconIfNeededReturningIndex(185, "ICON_RELEASE_COLUMN")
            Return smICON_RELEASE_COLUMN
        End Get
    End Property

    ''' <summary>
    ''' Net graphic asks for 186 and planning table for 187 just below. Both follow the same
    ''' -1-then-load pattern.
    ''' </summary>
    Public Shared ReadOnly Property ICON_NET_GRAPHIC() As Integer
        Get
            If smICON_NET_GRAPHIC = -1 Then _
                smICON_NET_GRAPHIC = BExImageServices.SAPLoadIconIfNeededReturningIndex(186, "ICON_NET_GRAPHIC")
            Return smICON_NET_GRAPHIC
        End Get
    End Property

    Public Shared ReadOnly Property ICON_PLANNING_TABLE() As Integer
        Get
            If smICON_PLANNING_TABLE = -1 Then _
                smICON_PLANNING_TABLE = BExImageServices.SAPLoadIconIfNeededReturningIndex(187, "ICON_PLANNING_TABLE")
            Return smICON_PLANNING_TABLE
        End Get
    End Property
    Public Shared ReadOnly Property ICON_PERIOD() As Integer
        Get
            If smICON_PERIOD = -1 Then _
                smICON_PERIOD = BExImageServices.SAPLoadIconIfNeededReturningIndex(188, "ICON_PERIOD")
            Return smICON_PERIOD
        End Get
    End Property
    ''' <summary>
    ''' Zoom in asks for 189 and zoom out for 190. The pair is independent, like the other paired
    ''' entries here.
    ''' </summary>
    Public Shared ReadOnly Property ICON_ZOOM_IN() As Integer
        Get
            If smICON_ZOOM_IN = -1 Then _
                smICON_ZOOM_IN = BExImageServices.SAPLoadIconIfNeededReturningIndex(189, "ICON_ZOOM_IN")
            Return smICON_ZOOM_IN
        End Get
    End Property
    Public Shared ReadOnly Property ICON_ZOOM_OUT() As Integer
        Get
            If smICON_ZOOM_OUT = -1 Then _
                smICON_ZOOM_OUT = BExImageServices.SAPLoadIconIfNeededReturningIndex(190, "ICON_ZOOM_OUT")
            Return smICON_ZOOM_OUT
        End Get
    End Property

    ''' <summary>
    ''' The three LED entries ask for 191, 192 and 193 and cache independently, so showing one
    ''' colour loads only that image.
    ''' </summary>
    Public Shared ReadOnly Property ICON_LED_GREEN() As Integer
        Get
            If smICON_LED_GREEN = -1 Then _
                smICON_LED_GREEN = BExImageServices.SAPLoadIconIfNeededReturningIndex(191, "ICON_LED_GREEN")
            ' Green's stored index is read by this getter alone. The red and yellow getters below
            ' check and fill only their own fields.
            Return smICON_LED_GREEN
        End Get
    End Property

    Public Shared ReadOnly Property ICON_LED_RED() As Integer
        Get
            If smICON_LED_RED = -1 Then _
                smICON_LED_RED = BExImageServices.SAPLoadIconIfNeededReturningIndex(192, "ICON_LED_RED")
            Return smICON_LED_RED
        End Get
    End Property

    Public Shared ReadOnly Property ICON_LED_YELLOW() As Integer
        Get
            If smICON_LED_YELLOW = -1 Then _
                smICON_LED_YELLOW = BExImageServices.SAPLoadIconIfNeededReturningIndex(193, "ICON_LED_YELLOW")
            Return smICON_LED_YELLOW
        End Get
    End Property
    ''' <summary>
    ''' Extended help returns the same WAD_HELP index as ICON_SYSTEM_HELP. Number 194 is not
    ''' requested, so ICON_SPACE follows the LED entries at 195.
    ''' </summary>
    Public Shared ReadOnly Property ICON_SYSTEM_EXTENDED_HELP() As Integer
        Get
            ' Extended help and ICON_SYSTEM_HELP end in the same expression, WAD_HELP. Pointing
            ' one of them at a different image means editing only that getter; the other still
            ' returns WAD_HELP.
            Return WAD_HELP
        End Get
    End Property

    ''' <summary>
    ''' Space asks for 195, one past the yellow LED's 193, because the extended help entry between
    ''' them reuses WAD_HELP.
    ''' </summary>
    Public Shared ReadOnly Property ICON_SPACE() As Integer
        Get
            If smICON_SPACE = -1 Then _
                smICON_SPACE = BExImageServices.SAPLoadIconIfNeededReturningIndex(195, "ICON_SPACE")
            Return smICON_SPACE
        End Get
    End Property
    ''' <summary>
    ''' The value chain entry asks for 196 and sits apart from the other business navigation entries
    ''' in the sequence.
    ''' </summary>
    Public Shared ReadOnly Property ICON_BUSINAV_VALUE_CHAIN() As Integer
        Get
            ' Value chain asks for 196 on its first read. A later -1 from the loader is not
            ' possible once a different value is stored, because the loader is no longer called.
            If smICON_BUSINAV_VALUE_CHAIN = -1 Then _
                smICON_BUSINAV_VALUE_CHAIN = BExImageServices.SAPLoadIconIfNeededReturningIndex(196, "ICON_BUSINAV_VALUE_CHAIN")
            Return smICON_BUSINAV_VALUE_CHAIN
        End Get
    End Property
    '''<summary>
    ''' Activity
    '''</summary>
    Public Shared ReadOnly Property ICON_WORKFLOW_ACTIVITY() As Integer
        Get
            ' Activity borrows WAD_INFOPROVIDER's index. Number 197 is not requested, which is why
            ' the condition entry below asks for 198.
            Return WAD_INFOPROVIDER
        End Get
    End Property
    '''<summary>
    ''' Bedingung
    '''</summary>
    Public Shared ReadOnly Property ICON_WORKFLOW_CONDITION() As Integer
        Get
            ' Condition keeps its own field, although the entries on either side of it, activity
            ' and decision, both return another member's index.
            If smICON_WORKFLOW_CONDITION = -1 Then _
                smICON_WORKFLOW_CONDITION = BExImageServices.SAPLoadIconIfNeededReturningIndex(198, "ICON_WORKFLOW_CONDITION")
            Return smICON_WORKFLOW_CONDITION
        End Get
    End Property
    '''<summary>
    ''' Entscheidung
    '''</summary>
    Public Shared ReadOnly Property ICON_WORKFLOW_DECISION() As Integer
        Get
            ' Decision borrows WAD_CHECK_SERVER's index, and 199 is not requested.
            Return WAD_CHECK_SERVER
        End Get
    End Property
    '''<summary>
    ''' Controlflow Operations
    '''</summary>
    Public Shared ReadOnly Property ICON_WORKFLOW_CONT_OPERATION() As Integer
        Get
            ' Control flow operations asks for 200. Among 197 to 202, only 198, 200 and 202 are
            ' loaded here; the odd numbers go to entries that reuse other members.
            If smICON_WORKFLOW_CONT_OPERATION = -1 Then _
                smICON_WORKFLOW_CONT_OPERATION = BExImageServices.SAPLoadIconIfNeededReturningIndex(200, "ICON_WORKFLOW_CONT_OPERATION")
            Return smICON_WORKFLOW_CONT_OPERATION
        End Get
    End Property
    '''<summary>
    ''' Externes Ereignis
    '''</summary>
    Public Shared ReadOnly Property ICON_WORKFLOW_EXTERNAL_EVENT() As Integer
        Get
            ' External event borrows TLB_WAD_HYPERLINK's index, and 201 is not requested. The
            ' internal event entry below still loads its own image at 202.
            Return TLB_WAD_HYPERLINK
        End Get
    End Property
    '''<summary>
    ''' Internes Ereignis
    '''</summary>
    Public Shared ReadOnly Property ICON_WORKFLOW_INTERNAL_EVENT() As Integer
        Get
            ' Internal event asks for 202 and stores the result. External event above keeps no
            ' field, so the two never share a stored value.
            If smICON_WORKFLOW_INTERNAL_EVENT = -1 Then _
                smICON_WORKFLOW_INTERNAL_EVENT = BExImageServices.SAPLoadIconIfNeededReturningIndex(202, "ICON_WORKFLOW_INTERNAL_EVENT")
            Return smICON_WORKFLOW_INTERNAL_EVENT
        End Get
    End Property
    ''' <summary>
    ''' Multiple condition asks for 203. The numbers continue without gaps from here to 206 at the
    ''' end of the class.
    ''' </summary>
    Public Shared ReadOnly Property ICON_WORKFLOW_MULT_CONDITION() As Integer
        Get
            If smICON_WORKFLOW_MULT_CONDITION = -1 Then _
                smICON_WORKFLOW_MULT_CONDITION = BExImageServices.SAPLoadIconIfNeededReturningIndex(203, "ICON_WORKFLOW_MULT_CONDITION")
            Return smICON_WORKFLOW_MULT_CONDITION
        End Get
    End Property
    '''<summary>
    ''' Fork
    '''</summary>
    Public Shared ReadOnly Property ICON_WORKFLOW_FORK() As Integer
        Get
            ' Fork asks for 204. If the loader throws, smICON_WORKFLOW_FORK stays -1 and the next
            ' read calls it again.
            If smICON_WORKFLOW_FORK = -1 Then _
                smICON_WORKFLOW_FORK = BExImageServices.SAPLoadIconIfNeededReturningIndex(204, "ICON_WORKFLOW_FORK")
            Return smICON_WORKFLOW_FORK
        End Get
    End Property
    ''' <summary>
    ''' Event producer asks for 205 and keeps its own field, like the other loading workflow
    ''' entries.
    ''' </summary>
    Public Shared ReadOnly Property ICON_WORKFLOW_EVENT_PRODUCER() As Integer
        Get
            If smICON_WORKFLOW_EVENT_PRODUCER = -1 Then _
                smICON_WORKFLOW_EVENT_PRODUCER = BExImageServices.SAPLoadIconIfNeededReturningIndex(205, "ICON_WORKFLOW_EVENT_PRODUCER")
            Return smICON_WORKFLOW_EVENT_PRODUCER
        End Get
    End Property
    ''' <summary>
    ''' Flow of control asks for 206, the highest number this file passes to the loader. Across 102
    ''' to 206, 92 getters load their own number and 13 return another member's index, which covers
    ''' all 105 numbers.
    ''' </summary>
    Public Shared ReadOnly Property ICON_WORKFLOW_FLOW_OF_CONTROL() As Integer
        Get
            If smICON_WORKFLOW_FLOW_OF_CONTROL = -1 Then _
                smICON_WORKFLOW_FLOW_OF_CONTROL = BExImageServices.SAPLoadIconIfNeededReturningIndex(206, "ICON_WORKFLOW_FLOW_OF_CONTROL")
            Return smICON_WORKFLOW_FLOW_OF_CONTROL
        End Get
    End Property
End Class
