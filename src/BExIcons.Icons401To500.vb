Partial Public Class BExIcons

    ''' <summary>
    ''' Every loading property in this class follows one pattern. A Private Shared Integer field
    ''' starts at -1, the getter calls the loader only while the field still holds -1, and each
    ''' later read returns the stored index. The properties are ReadOnly and the fields Private, so
    ''' only these getters ever set a cached index.
    ''' </summary>
    Public Shared ReadOnly Property ICON_STATUS_PARTLY_BOOKED() As Integer
        Get
            ' Each property passes its own id, and the ids go up by one per property in file
            ' order. For example, ICON_STATUS_REVERSE below passes 402.
            ' Only -1 means "not loaded yet". If the loader ever hands back -1, the field stays at
            ' -1 and the next read calls the loader again, so that result is never cached. Any
            ' other value, including 0, is stored and returned from then on, because nothing in
            ' this file writes the field again.
            If smICON_STATUS_PARTLY_BOOKED = -1 Then smICON_STATUS_PARTLY_BOOKED = BExImageServices.SAPLoadIconIfNeededReturningIndex(401, "ICON_STATUS_PARTLY_BOOKED")
            ' The Return sits outside the single-line If, so it runs on every read. On the first
            ' read it hands back the index the loader has just stored, and on later reads it
            ' returns the stored index without calling the loader. If the loader returned -1, that
            ' -1 also reaches the caller on this read, even though the next read will call the
            ' loader again.
            Return smICON_STATUS_PARTLY_BOOKED
        End Get
    End Property

    Public Shared ReadOnly Property ICON_STATUS_REVERSE() As Integer
        Get
            ' ICON_STATUS_REVERSE keeps its own field, so reading ICON_STATUS_PARTLY_BOOKED first
            ' does not fill this one. Its first read still makes its own loader call, here with id
            ' 402 (&H192) and the text "ICON_STATUS_REVERSE".
            If smICON_STATUS_REVERSE = -1 Then smICON_STATUS_REVERSE = BExImageServices.SAPLoadIconIfNeededReturningIndex(402, "ICON_STATUS_REVERSE")
            Return smICON_STATUS_REVERSE
        End Get
    End Property

    Public Shared ReadOnly Property ICON_PREFERENCE() As Integer
        Get
            ' Each id is 400 plus the property's place in file order. ICON_PREFERENCE is the third
            ' property, so it passes 400 + 3 = 403, which is &H193 in the hex used by the notes in
            ' this class.
            If smICON_PREFERENCE = -1 Then smICON_PREFERENCE = BExImageServices.SAPLoadIconIfNeededReturningIndex(403, "ICON_PREFERENCE")
            Return smICON_PREFERENCE
        End Get
    End Property

    Public Shared ReadOnly Property ICON_NEXT_STEP() As Integer
        Get
            ' If the loader throws, the exception leaves the getter before the assignment runs.
            ' smICON_NEXT_STEP then keeps -1, and the next read of ICON_NEXT_STEP calls the loader
            ' again with 404.
            If smICON_NEXT_STEP = -1 Then smICON_NEXT_STEP = BExImageServices.SAPLoadIconIfNeededReturningIndex(404, "ICON_NEXT_STEP")
            Return smICON_NEXT_STEP
        End Get
    End Property

    Public Shared ReadOnly Property ICON_PREVIOUS_STEP() As Integer
        Get
            ' ICON_PREVIOUS_STEP (405) and ICON_NEXT_STEP (404) are cached in separate fields. A
            ' caller that reads both therefore causes two loader calls, one on each property's
            ' first read.
            If smICON_PREVIOUS_STEP = -1 Then smICON_PREVIOUS_STEP = BExImageServices.SAPLoadIconIfNeededReturningIndex(405, "ICON_PREVIOUS_STEP")
            Return smICON_PREVIOUS_STEP
        End Get
    End Property

    Public Shared ReadOnly Property ICON_STORNO() As Integer
        Get
            ' The text argument matches the property name letter for letter, here "ICON_STORNO".
            ' Every loading getter in this file also reads and writes a field named sm followed by
            ' that same name, so the property name, the field and this text move together.
            If smICON_STORNO = -1 Then smICON_STORNO = BExImageServices.SAPLoadIconIfNeededReturningIndex(406, "ICON_STORNO")
            Return smICON_STORNO
        End Get
    End Property

    Public Shared ReadOnly Property ICON_INTERCHANGE() As Integer
        Get
            ' Worked trace: with smICON_INTERCHANGE at -1 the test is true, and the loader gets
            ' (407, "ICON_INTERCHANGE"). If it returns 5, the field becomes 5. The next read finds
            ' 5, skips the call and returns 5.
            If smICON_INTERCHANGE = -1 Then smICON_INTERCHANGE = BExImageServices.SAPLoadIconIfNeededReturningIndex(407, "ICON_INTERCHANGE")
            Return smICON_INTERCHANGE
        End Get
    End Property

    Public Shared ReadOnly Property ICON_CASHING_UP() As Integer
        Get
            ' 408 is &H198. ICON_CASHING_UP is the eighth property, so the place-plus-400 rule
            ' gives the same number.
            If smICON_CASHING_UP = -1 Then smICON_CASHING_UP = BExImageServices.SAPLoadIconIfNeededReturningIndex(408, "ICON_CASHING_UP")
            Return smICON_CASHING_UP
        End Get
    End Property

    Public Shared ReadOnly Property ICON_WORKLOAD() As Integer
        Get
            If smICON_WORKLOAD = -1 Then smICON_WORKLOAD = BExImageServices.SAPLoadIconIfNeededReturningIndex(409, "ICON_WORKLOAD")
            Return smICON_WORKLOAD
        End Get
    End Property

    Public Shared ReadOnly Property ICON_PROPOSITION() As Integer
        Get
            ' ICON_PROPOSITION is the tenth property, so 400 + 10 gives 410, which is &H19A. Its
            ' result is cached independently of the nine getters above.
            If smICON_PROPOSITION = -1 Then smICON_PROPOSITION = BExImageServices.SAPLoadIconIfNeededReturningIndex(410, "ICON_PROPOSITION")
            Return smICON_PROPOSITION
        End Get
    End Property

    Public Shared ReadOnly Property ICON_PRESENCE() As Integer
        Get
            ' ICON_PRESENCE (411) and ICON_ABSENCE (412) have neighbouring ids but separate
            ' fields, so one can be loaded while the other still holds -1.
            If smICON_PRESENCE = -1 Then smICON_PRESENCE = BExImageServices.SAPLoadIconIfNeededReturningIndex(411, "ICON_PRESENCE")
            Return smICON_PRESENCE
        End Get
    End Property

    Public Shared ReadOnly Property ICON_ABSENCE() As Integer
        Get
            If smICON_ABSENCE = -1 Then smICON_ABSENCE = BExImageServices.SAPLoadIconIfNeededReturningIndex(412, "ICON_ABSENCE")
            Return smICON_ABSENCE
        End Get
    End Property

    Public Shared ReadOnly Property ICON_TIME_CONTROL() As Integer
        Get
            ' 413 is &H19D. The single-line If keeps the loader call and the store together, so
            ' the field changes only when the test against -1 succeeds.
            If smICON_TIME_CONTROL = -1 Then smICON_TIME_CONTROL = BExImageServices.SAPLoadIconIfNeededReturningIndex(413, "ICON_TIME_CONTROL")
            Return smICON_TIME_CONTROL
        End Get
    End Property

    Public Shared ReadOnly Property ICON_POSITION_HR() As Integer
        Get
            If smICON_POSITION_HR = -1 Then smICON_POSITION_HR = BExImageServices.SAPLoadIconIfNeededReturningIndex(414, "ICON_POSITION_HR")
            Return smICON_POSITION_HR
        End Get
    End Property

    Public Shared ReadOnly Property ICON_PARAMETER_TABLE() As Integer
        Get
            ' 415 is &H19F, the last id before the count rolls over to &H1A0 in ICON_TASK just
            ' below.
            If smICON_PARAMETER_TABLE = -1 Then smICON_PARAMETER_TABLE = BExImageServices.SAPLoadIconIfNeededReturningIndex(415, "ICON_PARAMETER_TABLE")
            Return smICON_PARAMETER_TABLE
        End Get
    End Property

    Public Shared ReadOnly Property ICON_TASK() As Integer
        Get
            ' ICON_TASK passes 416 (&H1A0). As in every loading getter here, only the exact value
            ' -1 triggers the call, and any other negative number already in the field is returned
            ' as is.
            If smICON_TASK = -1 Then smICON_TASK = BExImageServices.SAPLoadIconIfNeededReturningIndex(416, "ICON_TASK")
            Return smICON_TASK
        End Get
    End Property

    Public Shared ReadOnly Property ICON_COST_CENTER() As Integer
        Get
            If smICON_COST_CENTER = -1 Then smICON_COST_CENTER = BExImageServices.SAPLoadIconIfNeededReturningIndex(417, "ICON_COST_CENTER")
            Return smICON_COST_CENTER
        End Get
    End Property

    Public Shared ReadOnly Property ICON_MANAGER() As Integer
        Get
            ' ICON_MANAGER's 418 (&H1A2) is the last loader id before the first alias. The next
            ' property, ICON_ORG_UNIT, takes place 19 in file order without passing 419.
            If smICON_MANAGER = -1 Then smICON_MANAGER = BExImageServices.SAPLoadIconIfNeededReturningIndex(418, "ICON_MANAGER")
            Return smICON_MANAGER
        End Get
    End Property

    ''' <summary>
    ''' ICON_ORG_UNIT has no cache field and no id of its own. It returns TLB_WAD_DIV's value as is,
    ''' so both names give the same image-list index and change together. The id &amp;H1A3, which
    ''' would fall between ICON_MANAGER (&amp;H1A2) and ICON_QUERY (&amp;H1A4), is not used in this
    ''' file.
    ''' </summary>
    Public Shared ReadOnly Property ICON_ORG_UNIT() As Integer
        Get
            ' Reading ICON_ORG_UNIT uses no field and makes no loader call in this getter. Each
            ' read evaluates TLB_WAD_DIV again, so any caching behind this value belongs to that
            ' property alone.
            Return TLB_WAD_DIV
        End Get
    End Property

    Public Shared ReadOnly Property ICON_QUERY() As Integer
        Get
            ' ICON_QUERY is the 20th property and passes 420 (&H1A4). The rule id = 400 + place
            ' therefore still holds after the alias that fills place 19.
            If smICON_QUERY = -1 Then smICON_QUERY = BExImageServices.SAPLoadIconIfNeededReturningIndex(420, "ICON_QUERY")
            Return smICON_QUERY
        End Get
    End Property

    Public Shared ReadOnly Property ICON_WORKFLOW_INBOX() As Integer
        Get
            If smICON_WORKFLOW_INBOX = -1 Then smICON_WORKFLOW_INBOX = BExImageServices.SAPLoadIconIfNeededReturningIndex(421, "ICON_WORKFLOW_INBOX")
            Return smICON_WORKFLOW_INBOX
        End Get
    End Property

    Public Shared ReadOnly Property ICON_FAST_ENTRY() As Integer
        Get
            ' 422 is &H1A6. A first read of ICON_FAST_ENTRY does not depend on any earlier getter
            ' having run, because each getter tests only its own field.
            If smICON_FAST_ENTRY = -1 Then smICON_FAST_ENTRY = BExImageServices.SAPLoadIconIfNeededReturningIndex(422, "ICON_FAST_ENTRY")
            Return smICON_FAST_ENTRY
        End Get
    End Property

    Public Shared ReadOnly Property ICON_LIFE_EVENTS() As Integer
        Get
            If smICON_LIFE_EVENTS = -1 Then smICON_LIFE_EVENTS = BExImageServices.SAPLoadIconIfNeededReturningIndex(423, "ICON_LIFE_EVENTS")
            Return smICON_LIFE_EVENTS
        End Get
    End Property

    Public Shared ReadOnly Property ICON_WORK_CENTER() As Integer
        Get
            ' 424 is &H1A8. The loader's result is stored before Return reads the field, so the
            ' value returned on the first read and on every later read is the same number.
            If smICON_WORK_CENTER = -1 Then smICON_WORK_CENTER = BExImageServices.SAPLoadIconIfNeededReturningIndex(424, "ICON_WORK_CENTER")
            Return smICON_WORK_CENTER
        End Get
    End Property

    Public Shared ReadOnly Property ICON_GRADUATE() As Integer
        Get
            If smICON_GRADUATE = -1 Then smICON_GRADUATE = BExImageServices.SAPLoadIconIfNeededReturningIndex(425, "ICON_GRADUATE")
            Return smICON_GRADUATE
        End Get
    End Property

    Public Shared ReadOnly Property ICON_EXTRA() As Integer
        Get
            ' 426 is &H1AA. ICON_EXTRA is the 26th property, matching 400 + 26.
            If smICON_EXTRA = -1 Then smICON_EXTRA = BExImageServices.SAPLoadIconIfNeededReturningIndex(426, "ICON_EXTRA")
            Return smICON_EXTRA
        End Get
    End Property

    Public Shared ReadOnly Property ICON_CONVERT_ALL() As Integer
        Get
            If smICON_CONVERT_ALL = -1 Then smICON_CONVERT_ALL = BExImageServices.SAPLoadIconIfNeededReturningIndex(427, "ICON_CONVERT_ALL")
            Return smICON_CONVERT_ALL
        End Get
    End Property

    Public Shared ReadOnly Property ICON_RELATION() As Integer
        Get
            ' 428 is &H1AC. If a first read returns 0, that 0 is cached, because the test compares
            ' only against -1.
            If smICON_RELATION = -1 Then smICON_RELATION = BExImageServices.SAPLoadIconIfNeededReturningIndex(428, "ICON_RELATION")
            Return smICON_RELATION
        End Get
    End Property

    Public Shared ReadOnly Property ICON_CONFIGURATION() As Integer
        Get
            If smICON_CONFIGURATION = -1 Then smICON_CONFIGURATION = BExImageServices.SAPLoadIconIfNeededReturningIndex(429, "ICON_CONFIGURATION")
            Return smICON_CONFIGURATION
        End Get
    End Property

    Public Shared ReadOnly Property ICON_WIZARD() As Integer
        Get
            ' ICON_WIZARD passes 430 (&H1AE), one below ICON_LED_INACTIVE's 431 (&H1AF).
            If smICON_WIZARD = -1 Then smICON_WIZARD = BExImageServices.SAPLoadIconIfNeededReturningIndex(430, "ICON_WIZARD")
            Return smICON_WIZARD
        End Get
    End Property

    Public Shared ReadOnly Property ICON_LED_INACTIVE() As Integer
        Get
            If smICON_LED_INACTIVE = -1 Then smICON_LED_INACTIVE = BExImageServices.SAPLoadIconIfNeededReturningIndex(431, "ICON_LED_INACTIVE")
            Return smICON_LED_INACTIVE
        End Get
    End Property

    Public Shared ReadOnly Property ICON_STORE() As Integer
        Get
            ' ICON_STORE (432), ICON_LINK (433), ICON_LATE_STORE (434), ICON_LATE_LINK (435),
            ' ICON_EARLY_STORE (436) and ICON_EARLY_LINK (437) form a run of six consecutive ids.
            ' Each has its own field, so loading one leaves the other five untouched.
            If smICON_STORE = -1 Then smICON_STORE = BExImageServices.SAPLoadIconIfNeededReturningIndex(432, "ICON_STORE")
            Return smICON_STORE
        End Get
    End Property

    Public Shared ReadOnly Property ICON_LINK() As Integer
        Get
            If smICON_LINK = -1 Then smICON_LINK = BExImageServices.SAPLoadIconIfNeededReturningIndex(433, "ICON_LINK")
            Return smICON_LINK
        End Get
    End Property

    Public Shared ReadOnly Property ICON_LATE_STORE() As Integer
        Get
            ' ICON_LATE_STORE passes 434 (&H1B2), two after ICON_STORE, in keeping with the run's
            ' file order.
            If smICON_LATE_STORE = -1 Then smICON_LATE_STORE = BExImageServices.SAPLoadIconIfNeededReturningIndex(434, "ICON_LATE_STORE")
            Return smICON_LATE_STORE
        End Get
    End Property

    Public Shared ReadOnly Property ICON_LATE_LINK() As Integer
        Get
            If smICON_LATE_LINK = -1 Then smICON_LATE_LINK = BExImageServices.SAPLoadIconIfNeededReturningIndex(435, "ICON_LATE_LINK")
            Return smICON_LATE_LINK
        End Get
    End Property

    Public Shared ReadOnly Property ICON_EARLY_STORE() As Integer
        Get
            If smICON_EARLY_STORE = -1 Then smICON_EARLY_STORE = BExImageServices.SAPLoadIconIfNeededReturningIndex(436, "ICON_EARLY_STORE")
            Return smICON_EARLY_STORE
        End Get
    End Property

    Public Shared ReadOnly Property ICON_EARLY_LINK() As Integer
        Get
            ' ICON_EARLY_LINK closes the six-id run at 437 (&H1B5). The next getter continues at
            ' 438.
            If smICON_EARLY_LINK = -1 Then smICON_EARLY_LINK = BExImageServices.SAPLoadIconIfNeededReturningIndex(437, "ICON_EARLY_LINK")
            Return smICON_EARLY_LINK
        End Get
    End Property

    Public Shared ReadOnly Property ICON_OO_CLASS_EVENT() As Integer
        Get
            ' 438 is &H1B6. ICON_OO_CLASS_EVENT starts a run of four ids, 438 to 441, whose names
            ' share the OO prefix.
            If smICON_OO_CLASS_EVENT = -1 Then smICON_OO_CLASS_EVENT = BExImageServices.SAPLoadIconIfNeededReturningIndex(438, "ICON_OO_CLASS_EVENT")
            Return smICON_OO_CLASS_EVENT
        End Get
    End Property

    Public Shared ReadOnly Property ICON_OO_INST_EVENT() As Integer
        Get
            If smICON_OO_INST_EVENT = -1 Then smICON_OO_INST_EVENT = BExImageServices.SAPLoadIconIfNeededReturningIndex(439, "ICON_OO_INST_EVENT")
            Return smICON_OO_INST_EVENT
        End Get
    End Property

    Public Shared ReadOnly Property ICON_OO_ALIAS() As Integer
        Get
            If smICON_OO_ALIAS = -1 Then smICON_OO_ALIAS = BExImageServices.SAPLoadIconIfNeededReturningIndex(440, "ICON_OO_ALIAS")
            Return smICON_OO_ALIAS
        End Get
    End Property

    Public Shared ReadOnly Property ICON_OO_OBJECT() As Integer
        Get
            ' ICON_OO_OBJECT passes 441 (&H1B9), the last of the four OO ids.
            If smICON_OO_OBJECT = -1 Then smICON_OO_OBJECT = BExImageServices.SAPLoadIconIfNeededReturningIndex(441, "ICON_OO_OBJECT")
            Return smICON_OO_OBJECT
        End Get
    End Property

    Public Shared ReadOnly Property ICON_JOB() As Integer
        Get
            ' 442 is &H1BA. ICON_JOB is the 42nd property in file order.
            If smICON_JOB = -1 Then smICON_JOB = BExImageServices.SAPLoadIconIfNeededReturningIndex(442, "ICON_JOB")
            Return smICON_JOB
        End Get
    End Property

    Public Shared ReadOnly Property ICON_DELIVERY_DATE() As Integer
        Get
            ' ICON_DELIVERY_DATE (443), ICON_DELIVERY_COMPLETE (444) and ICON_DELIVERY_PROPOSAL
            ' (445) are consecutive, and each is cached on its own first read.
            If smICON_DELIVERY_DATE = -1 Then smICON_DELIVERY_DATE = BExImageServices.SAPLoadIconIfNeededReturningIndex(443, "ICON_DELIVERY_DATE")
            Return smICON_DELIVERY_DATE
        End Get
    End Property

    Public Shared ReadOnly Property ICON_DELIVERY_COMPLETE() As Integer
        Get
            If smICON_DELIVERY_COMPLETE = -1 Then smICON_DELIVERY_COMPLETE = BExImageServices.SAPLoadIconIfNeededReturningIndex(444, "ICON_DELIVERY_COMPLETE")
            Return smICON_DELIVERY_COMPLETE
        End Get
    End Property

    Public Shared ReadOnly Property ICON_DELIVERY_PROPOSAL() As Integer
        Get
            If smICON_DELIVERY_PROPOSAL = -1 Then smICON_DELIVERY_PROPOSAL = BExImageServices.SAPLoadIconIfNeededReturningIndex(445, "ICON_DELIVERY_PROPOSAL")
            Return smICON_DELIVERY_PROPOSAL
        End Get
    End Property

    Public Shared ReadOnly Property ICON_PDIR_BACK_SWITCH() As Integer
        Get
            ' The four PDIR properties take ids 446 to 449 in file order: BACK_SWITCH, BACK,
            ' FOREWARD, FOREWARD_SWITCH. Their order follows the ids, not the alphabetical order
            ' of their names.
            If smICON_PDIR_BACK_SWITCH = -1 Then smICON_PDIR_BACK_SWITCH = BExImageServices.SAPLoadIconIfNeededReturningIndex(446, "ICON_PDIR_BACK_SWITCH")
            Return smICON_PDIR_BACK_SWITCH
        End Get
    End Property

    Public Shared ReadOnly Property ICON_PDIR_BACK() As Integer
        Get
            If smICON_PDIR_BACK = -1 Then smICON_PDIR_BACK = BExImageServices.SAPLoadIconIfNeededReturningIndex(447, "ICON_PDIR_BACK")
            Return smICON_PDIR_BACK
        End Get
    End Property

    Public Shared ReadOnly Property ICON_PDIR_FOREWARD() As Integer
        Get
            If smICON_PDIR_FOREWARD = -1 Then smICON_PDIR_FOREWARD = BExImageServices.SAPLoadIconIfNeededReturningIndex(448, "ICON_PDIR_FOREWARD")
            Return smICON_PDIR_FOREWARD
        End Get
    End Property

    Public Shared ReadOnly Property ICON_PDIR_FOREWARD_SWITCH() As Integer
        Get
            ' 449 is &H1C1. The text passed keeps the spelling used in the property name, so the
            ' name and the text stay identical.
            If smICON_PDIR_FOREWARD_SWITCH = -1 Then smICON_PDIR_FOREWARD_SWITCH = BExImageServices.SAPLoadIconIfNeededReturningIndex(449, "ICON_PDIR_FOREWARD_SWITCH")
            Return smICON_PDIR_FOREWARD_SWITCH
        End Get
    End Property

    Public Shared ReadOnly Property ICON_FINITE() As Integer
        Get
            ' 450 is &H1C2, the 50th property and the halfway point of the 100 places from 401 to
            ' 500.
            If smICON_FINITE = -1 Then smICON_FINITE = BExImageServices.SAPLoadIconIfNeededReturningIndex(450, "ICON_FINITE")
            Return smICON_FINITE
        End Get
    End Property

    Public Shared ReadOnly Property ICON_NONWORK() As Integer
        Get
            If smICON_NONWORK = -1 Then smICON_NONWORK = BExImageServices.SAPLoadIconIfNeededReturningIndex(451, "ICON_NONWORK")
            Return smICON_NONWORK
        End Get
    End Property

    Public Shared ReadOnly Property ICON_PM_FREE() As Integer
        Get
            ' ICON_PM_FREE, ICON_PM_INSERT, ICON_PM_PRESS and ICON_PM_ORDER use 452 to 455, so
            ' ICON_PM_ORDER's 455 is 452 + 3.
            If smICON_PM_FREE = -1 Then smICON_PM_FREE = BExImageServices.SAPLoadIconIfNeededReturningIndex(452, "ICON_PM_FREE")
            Return smICON_PM_FREE
        End Get
    End Property

    Public Shared ReadOnly Property ICON_PM_INSERT() As Integer
        Get
            If smICON_PM_INSERT = -1 Then smICON_PM_INSERT = BExImageServices.SAPLoadIconIfNeededReturningIndex(453, "ICON_PM_INSERT")
            Return smICON_PM_INSERT
        End Get
    End Property

    Public Shared ReadOnly Property ICON_PM_PRESS() As Integer
        Get
            If smICON_PM_PRESS = -1 Then smICON_PM_PRESS = BExImageServices.SAPLoadIconIfNeededReturningIndex(454, "ICON_PM_PRESS")
            Return smICON_PM_PRESS
        End Get
    End Property

    Public Shared ReadOnly Property ICON_PM_ORDER() As Integer
        Get
            If smICON_PM_ORDER = -1 Then smICON_PM_ORDER = BExImageServices.SAPLoadIconIfNeededReturningIndex(455, "ICON_PM_ORDER")
            Return smICON_PM_ORDER
        End Get
    End Property

    Public Shared ReadOnly Property ICON_DANGEROUS_GOOD_CHECK() As Integer
        Get
            ' 456 is &H1C8. Like every loading getter here, this one makes at most one loader call
            ' per read, and none once the field holds anything other than -1.
            If smICON_DANGEROUS_GOOD_CHECK = -1 Then smICON_DANGEROUS_GOOD_CHECK = BExImageServices.SAPLoadIconIfNeededReturningIndex(456, "ICON_DANGEROUS_GOOD_CHECK")
            Return smICON_DANGEROUS_GOOD_CHECK
        End Get
    End Property

    Public Shared ReadOnly Property ICON_WORKFLOW_DOC_CREATE() As Integer
        Get
            If smICON_WORKFLOW_DOC_CREATE = -1 Then smICON_WORKFLOW_DOC_CREATE = BExImageServices.SAPLoadIconIfNeededReturningIndex(457, "ICON_WORKFLOW_DOC_CREATE")
            Return smICON_WORKFLOW_DOC_CREATE
        End Get
    End Property

    Public Shared ReadOnly Property ICON_WF_LINK() As Integer
        Get
            If smICON_WF_LINK = -1 Then smICON_WF_LINK = BExImageServices.SAPLoadIconIfNeededReturningIndex(458, "ICON_WF_LINK")
            Return smICON_WF_LINK
        End Get
    End Property

    Public Shared ReadOnly Property ICON_WF_UNLINK() As Integer
        Get
            If smICON_WF_UNLINK = -1 Then smICON_WF_UNLINK = BExImageServices.SAPLoadIconIfNeededReturningIndex(459, "ICON_WF_UNLINK")
            Return smICON_WF_UNLINK
        End Get
    End Property

    Public Shared ReadOnly Property ICON_WF_WORKITEM_READY() As Integer
        Get
            ' Ids 460 to 467 belong to the eight ICON_WF_WORKITEM_ properties: READY, RESERVED,
            ' STARTED, COMMITTED, WAITING, COMPLETED, ERROR and CANCEL. Each is cached separately,
            ' so showing all eight causes eight first-read loader calls.
            If smICON_WF_WORKITEM_READY = -1 Then smICON_WF_WORKITEM_READY = BExImageServices.SAPLoadIconIfNeededReturningIndex(460, "ICON_WF_WORKITEM_READY")
            Return smICON_WF_WORKITEM_READY
        End Get
    End Property

    Public Shared ReadOnly Property ICON_WF_WORKITEM_RESERVED() As Integer
        Get
            If smICON_WF_WORKITEM_RESERVED = -1 Then smICON_WF_WORKITEM_RESERVED = BExImageServices.SAPLoadIconIfNeededReturningIndex(461, "ICON_WF_WORKITEM_RESERVED")
            Return smICON_WF_WORKITEM_RESERVED
        End Get
    End Property

    Public Shared ReadOnly Property ICON_WF_WORKITEM_STARTED() As Integer
        Get
            If smICON_WF_WORKITEM_STARTED = -1 Then smICON_WF_WORKITEM_STARTED = BExImageServices.SAPLoadIconIfNeededReturningIndex(462, "ICON_WF_WORKITEM_STARTED")
            Return smICON_WF_WORKITEM_STARTED
        End Get
    End Property

    Public Shared ReadOnly Property ICON_WF_WORKITEM_COMMITTED() As Integer
        Get
            If smICON_WF_WORKITEM_COMMITTED = -1 Then smICON_WF_WORKITEM_COMMITTED = BExImageServices.SAPLoadIconIfNeededReturningIndex(463, "ICON_WF_WORKITEM_COMMITTED")
            Return smICON_WF_WORKITEM_COMMITTED
        End Get
    End Property

    Public Shared ReadOnly Property ICON_WF_WORKITEM_WAITING() As Integer
        Get
            If smICON_WF_WORKITEM_WAITING = -1 Then smICON_WF_WORKITEM_WAITING = BExImageServices.SAPLoadIconIfNeededReturningIndex(464, "ICON_WF_WORKITEM_WAITING")
            Return smICON_WF_WORKITEM_WAITING
        End Get
    End Property

    Public Shared ReadOnly Property ICON_WF_WORKITEM_COMPLETED() As Integer
        Get
            If smICON_WF_WORKITEM_COMPLETED = -1 Then smICON_WF_WORKITEM_COMPLETED = BExImageServices.SAPLoadIconIfNeededReturningIndex(465, "ICON_WF_WORKITEM_COMPLETED")
            Return smICON_WF_WORKITEM_COMPLETED
        End Get
    End Property

    Public Shared ReadOnly Property ICON_WF_WORKITEM_ERROR() As Integer
        Get
            ' ICON_WF_WORKITEM_ERROR passes 466 (&H1D2), the seventh id in the eight-id workitem
            ' run that starts at 460.
            If smICON_WF_WORKITEM_ERROR = -1 Then smICON_WF_WORKITEM_ERROR = BExImageServices.SAPLoadIconIfNeededReturningIndex(466, "ICON_WF_WORKITEM_ERROR")
            Return smICON_WF_WORKITEM_ERROR
        End Get
    End Property

    Public Shared ReadOnly Property ICON_WF_WORKITEM_CANCEL() As Integer
        Get
            If smICON_WF_WORKITEM_CANCEL = -1 Then smICON_WF_WORKITEM_CANCEL = BExImageServices.SAPLoadIconIfNeededReturningIndex(467, "ICON_WF_WORKITEM_CANCEL")
            ' ICON_WF_WORKITEM_CANCEL ends the run at 467 (&H1D3). The getters that follow
            ' continue at 468 with ICON_WF_RESERVE_WORKITEM.
            Return smICON_WF_WORKITEM_CANCEL
        End Get
    End Property

    Public Shared ReadOnly Property ICON_WF_RESERVE_WORKITEM() As Integer
        Get
            If smICON_WF_RESERVE_WORKITEM = -1 Then smICON_WF_RESERVE_WORKITEM = BExImageServices.SAPLoadIconIfNeededReturningIndex(468, "ICON_WF_RESERVE_WORKITEM")
            Return smICON_WF_RESERVE_WORKITEM
        End Get
    End Property

    Public Shared ReadOnly Property ICON_WF_REPLACE_WORKITEM() As Integer
        Get
            If smICON_WF_REPLACE_WORKITEM = -1 Then smICON_WF_REPLACE_WORKITEM = BExImageServices.SAPLoadIconIfNeededReturningIndex(469, "ICON_WF_REPLACE_WORKITEM")
            Return smICON_WF_REPLACE_WORKITEM
        End Get
    End Property

    Public Shared ReadOnly Property ICON_PROFIT_CENTER() As Integer
        Get
            ' ICON_PROFIT_CENTER passes 470 (&H1D6) and sits between ICON_WF_REPLACE_WORKITEM
            ' (469) and ICON_WF_RULE_SYSTEM (471). Ids follow file order, not the name prefixes.
            If smICON_PROFIT_CENTER = -1 Then smICON_PROFIT_CENTER = BExImageServices.SAPLoadIconIfNeededReturningIndex(470, "ICON_PROFIT_CENTER")
            Return smICON_PROFIT_CENTER
        End Get
    End Property

    Public Shared ReadOnly Property ICON_WF_RULE_SYSTEM() As Integer
        Get
            If smICON_WF_RULE_SYSTEM = -1 Then smICON_WF_RULE_SYSTEM = BExImageServices.SAPLoadIconIfNeededReturningIndex(471, "ICON_WF_RULE_SYSTEM")
            Return smICON_WF_RULE_SYSTEM
        End Get
    End Property

    Public Shared ReadOnly Property ICON_WF_PARAMETER() As Integer
        Get
            If smICON_WF_PARAMETER = -1 Then smICON_WF_PARAMETER = BExImageServices.SAPLoadIconIfNeededReturningIndex(472, "ICON_WF_PARAMETER")
            Return smICON_WF_PARAMETER
        End Get
    End Property

    Public Shared ReadOnly Property ICON_JAPAN() As Integer
        Get
            ' 473 is &H1D9. ICON_JAPAN is the 73rd property, so 400 + 73 gives the same number.
            If smICON_JAPAN = -1 Then smICON_JAPAN = BExImageServices.SAPLoadIconIfNeededReturningIndex(473, "ICON_JAPAN")
            Return smICON_JAPAN
        End Get
    End Property

    Public Shared ReadOnly Property ICON_SLS() As Integer
        Get
            If smICON_SLS = -1 Then smICON_SLS = BExImageServices.SAPLoadIconIfNeededReturningIndex(474, "ICON_SLS")
            Return smICON_SLS
        End Get
    End Property

    Public Shared ReadOnly Property ICON_CUSTOMS() As Integer
        Get
            If smICON_CUSTOMS = -1 Then smICON_CUSTOMS = BExImageServices.SAPLoadIconIfNeededReturningIndex(475, "ICON_CUSTOMS")
            Return smICON_CUSTOMS
        End Get
    End Property

    Public Shared ReadOnly Property ICON_LEGAL_REG() As Integer
        Get
            If smICON_LEGAL_REG = -1 Then smICON_LEGAL_REG = BExImageServices.SAPLoadIconIfNeededReturningIndex(476, "ICON_LEGAL_REG")
            Return smICON_LEGAL_REG
        End Get
    End Property

    Public Shared ReadOnly Property ICON_COMPANY_CODE() As Integer
        Get
            ' 477 is &H1DD. The loader receives both the numeric id and the name text on every
            ' call this getter makes.
            If smICON_COMPANY_CODE = -1 Then smICON_COMPANY_CODE = BExImageServices.SAPLoadIconIfNeededReturningIndex(477, "ICON_COMPANY_CODE")
            Return smICON_COMPANY_CODE
        End Get
    End Property

    Public Shared ReadOnly Property ICON_UNIT_COSTING() As Integer
        Get
            If smICON_UNIT_COSTING = -1 Then smICON_UNIT_COSTING = BExImageServices.SAPLoadIconIfNeededReturningIndex(478, "ICON_UNIT_COSTING")
            Return smICON_UNIT_COSTING
        End Get
    End Property

    Public Shared ReadOnly Property ICON_BASE_PLANNING_OBJECT() As Integer
        Get
            If smICON_BASE_PLANNING_OBJECT = -1 Then smICON_BASE_PLANNING_OBJECT = BExImageServices.SAPLoadIconIfNeededReturningIndex(479, "ICON_BASE_PLANNING_OBJECT")
            Return smICON_BASE_PLANNING_OBJECT
        End Get
    End Property

    Public Shared ReadOnly Property ICON_ACTIVITY_TYPE() As Integer
        Get
            ' 480 is &H1E0. If the loader throws here, the field is left at -1 and the next read
            ' retries with 480.
            If smICON_ACTIVITY_TYPE = -1 Then smICON_ACTIVITY_TYPE = BExImageServices.SAPLoadIconIfNeededReturningIndex(480, "ICON_ACTIVITY_TYPE")
            Return smICON_ACTIVITY_TYPE
        End Get
    End Property

    Public Shared ReadOnly Property ICON_RENTAL_AGREEMENT() As Integer
        Get
            If smICON_RENTAL_AGREEMENT = -1 Then smICON_RENTAL_AGREEMENT = BExImageServices.SAPLoadIconIfNeededReturningIndex(481, "ICON_RENTAL_AGREEMENT")
            Return smICON_RENTAL_AGREEMENT
        End Get
    End Property

    Public Shared ReadOnly Property ICON_REAL_ESTATE_OBJECT() As Integer
        Get
            If smICON_REAL_ESTATE_OBJECT = -1 Then smICON_REAL_ESTATE_OBJECT = BExImageServices.SAPLoadIconIfNeededReturningIndex(482, "ICON_REAL_ESTATE_OBJECT")
            Return smICON_REAL_ESTATE_OBJECT
        End Get
    End Property

    Public Shared ReadOnly Property ICON_COMPLETE() As Integer
        Get
            ' ICON_COMPLETE passes 483 (&H1E3). Its field is distinct from
            ' ICON_DELIVERY_COMPLETE's, which uses 444.
            If smICON_COMPLETE = -1 Then smICON_COMPLETE = BExImageServices.SAPLoadIconIfNeededReturningIndex(483, "ICON_COMPLETE")
            Return smICON_COMPLETE
        End Get
    End Property

    Public Shared ReadOnly Property ICON_PARTNER() As Integer
        Get
            If smICON_PARTNER = -1 Then smICON_PARTNER = BExImageServices.SAPLoadIconIfNeededReturningIndex(484, "ICON_PARTNER")
            Return smICON_PARTNER
        End Get
    End Property

    Public Shared ReadOnly Property ICON_PROTOCOL() As Integer
        Get
            If smICON_PROTOCOL = -1 Then smICON_PROTOCOL = BExImageServices.SAPLoadIconIfNeededReturningIndex(485, "ICON_PROTOCOL")
            Return smICON_PROTOCOL
        End Get
    End Property

    Public Shared ReadOnly Property ICON_MAINTENANCE_OBJECT_LIST() As Integer
        Get
            If smICON_MAINTENANCE_OBJECT_LIST = -1 Then smICON_MAINTENANCE_OBJECT_LIST = BExImageServices.SAPLoadIconIfNeededReturningIndex(486, "ICON_MAINTENANCE_OBJECT_LIST")
            Return smICON_MAINTENANCE_OBJECT_LIST
        End Get
    End Property

    Public Shared ReadOnly Property ICON_XXL() As Integer
        Get
            ' ICON_XXL's 487 (&H1E7) is the last loader id before the second alias, which fills
            ' place 88 without passing 488.
            If smICON_XXL = -1 Then smICON_XXL = BExImageServices.SAPLoadIconIfNeededReturningIndex(487, "ICON_XXL")
            Return smICON_XXL
        End Get
    End Property

    ''' <summary>
    ''' ICON_WORD_PROCESSING has no cache field and no id of its own. It returns
    ''' TLB_FMT_FONT_COLOR's value as is, so both names give the same image-list index. The id
    ''' &amp;H1E8, which would fall between ICON_XXL (&amp;H1E7) and ICON_ABC (&amp;H1E9), is not
    ''' used in this file.
    ''' </summary>
    Public Shared ReadOnly Property ICON_WORD_PROCESSING() As Integer
        Get
            ' Like ICON_ORG_UNIT, this getter stores nothing and calls no loader. Every read
            ' evaluates TLB_FMT_FONT_COLOR again and passes its result straight through.
            Return TLB_FMT_FONT_COLOR
        End Get
    End Property

    Public Shared ReadOnly Property ICON_ABC() As Integer
        Get
            ' ICON_ABC is the 89th property and passes 489 (&H1E9), so the place-plus-400 rule
            ' again holds after the alias at place 88.
            If smICON_ABC = -1 Then smICON_ABC = BExImageServices.SAPLoadIconIfNeededReturningIndex(489, "ICON_ABC")
            Return smICON_ABC
        End Get
    End Property

    Public Shared ReadOnly Property ICON_ALV_VARIANT_CHOOSE() As Integer
        Get
            ' ICON_ALV_VARIANT_CHOOSE (490) and ICON_ALV_VARIANT_SAVE (491) are adjacent ids, each
            ' with its own field and its own first-read call.
            If smICON_ALV_VARIANT_CHOOSE = -1 Then smICON_ALV_VARIANT_CHOOSE = BExImageServices.SAPLoadIconIfNeededReturningIndex(490, "ICON_ALV_VARIANT_CHOOSE")
            Return smICON_ALV_VARIANT_CHOOSE
        End Get
    End Property

    Public Shared ReadOnly Property ICON_ALV_VARIANT_SAVE() As Integer
        Get
            If smICON_ALV_VARIANT_SAVE = -1 Then smICON_ALV_VARIANT_SAVE = BExImageServices.SAPLoadIconIfNeededReturningIndex(491, "ICON_ALV_VARIANT_SAVE")
            Return smICON_ALV_VARIANT_SAVE
        End Get
    End Property

    Public Shared ReadOnly Property ICON_EXCLUDED_CORRESPONDENCE() As Integer
        Get
            If smICON_EXCLUDED_CORRESPONDENCE = -1 Then smICON_EXCLUDED_CORRESPONDENCE = BExImageServices.SAPLoadIconIfNeededReturningIndex(492, "ICON_EXCLUDED_CORRESPONDENCE")
            Return smICON_EXCLUDED_CORRESPONDENCE
        End Get
    End Property

    Public Shared ReadOnly Property ICON_INCREASE_DECIMAL() As Integer
        Get
            ' ICON_INCREASE_DECIMAL (493) and ICON_DECREASE_DECIMAL (494) follow the same pattern.
            ' Caching one does not cache the other.
            If smICON_INCREASE_DECIMAL = -1 Then smICON_INCREASE_DECIMAL = BExImageServices.SAPLoadIconIfNeededReturningIndex(493, "ICON_INCREASE_DECIMAL")
            Return smICON_INCREASE_DECIMAL
        End Get
    End Property

    Public Shared ReadOnly Property ICON_DECREASE_DECIMAL() As Integer
        Get
            If smICON_DECREASE_DECIMAL = -1 Then smICON_DECREASE_DECIMAL = BExImageServices.SAPLoadIconIfNeededReturningIndex(494, "ICON_DECREASE_DECIMAL")
            Return smICON_DECREASE_DECIMAL
        End Get
    End Property

    Public Shared ReadOnly Property ICON_ERROR_PROTOCOL() As Integer
        Get
            If smICON_ERROR_PROTOCOL = -1 Then smICON_ERROR_PROTOCOL = BExImageServices.SAPLoadIconIfNeededReturningIndex(495, "ICON_ERROR_PROTOCOL")
            Return smICON_ERROR_PROTOCOL
        End Get
    End Property

    Public Shared ReadOnly Property ICON_PARTNER_SALES_ACTIVITY() As Integer
        Get
            If smICON_PARTNER_SALES_ACTIVITY = -1 Then smICON_PARTNER_SALES_ACTIVITY = BExImageServices.SAPLoadIconIfNeededReturningIndex(496, "ICON_PARTNER_SALES_ACTIVITY")
            Return smICON_PARTNER_SALES_ACTIVITY
        End Get
    End Property

    Public Shared ReadOnly Property ICON_PHONE_CALL_IN() As Integer
        Get
            ' 497 is &H1F1. ICON_PHONE_CALL_IN and ICON_PHONE_CALL_OUT (500) are three ids apart
            ' and cached independently.
            If smICON_PHONE_CALL_IN = -1 Then smICON_PHONE_CALL_IN = BExImageServices.SAPLoadIconIfNeededReturningIndex(497, "ICON_PHONE_CALL_IN")
            Return smICON_PHONE_CALL_IN
        End Get
    End Property

    Public Shared ReadOnly Property ICON_NAFTA() As Integer
        Get
            If smICON_NAFTA = -1 Then smICON_NAFTA = BExImageServices.SAPLoadIconIfNeededReturningIndex(498, "ICON_NAFTA")
            Return smICON_NAFTA
        End Get
    End Property

    Public Shared ReadOnly Property ICON_EU() As Integer
        Get
            ' ICON_EU passes 499 (&H1F3), one below the final id 500 used by ICON_PHONE_CALL_OUT.
            If smICON_EU = -1 Then smICON_EU = BExImageServices.SAPLoadIconIfNeededReturningIndex(499, "ICON_EU")
            Return smICON_EU
        End Get
    End Property

    ''' <summary>
    ''' This is the last id in the file: &amp;H1F4, which is 500. The range &amp;H191..&amp;H1F4
    ''' covers 100 ids. 98 of them have a loader here, and the two unused ones, &amp;H1A3 and
    ''' &amp;H1E8, sit where ICON_ORG_UNIT and ICON_WORD_PROCESSING return other properties' values
    ''' instead.
    ''' </summary>
    Public Shared ReadOnly Property ICON_PHONE_CALL_OUT() As Integer
        Get
            ' Worked trace: on the first read, the field at -1 sends (500, "ICON_PHONE_CALL_OUT")
            ' to the loader. The returned index, unless it is -1, is kept for every later read.
            If smICON_PHONE_CALL_OUT = -1 Then smICON_PHONE_CALL_OUT = BExImageServices.SAPLoadIconIfNeededReturningIndex(500, "ICON_PHONE_CALL_OUT")
            ' This Return ends the last getter in this part of the class. Like the others, it runs
            ' whether or not the loader was called on this read.
            Return smICON_PHONE_CALL_OUT
        End Get
    End Property

End Class
