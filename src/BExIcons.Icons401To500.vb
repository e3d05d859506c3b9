Partial Public Class BExIcons

    ''' <summary>
    ''' Every loading property in this class follows one pattern. A Private Shared Integer field
    ''' starts at -1, the getter calls the loader only while the field still holds -1, and each
    ''' later read returns the stored index. The properties are ReadOnly and the fields Private, so
    ''' only these getters ever set a cached index.
    ''' </summary>
    Public Shared ReadOnly Property ICON_STATUS_PARTLY_BOOKED() As Integer
        Get
            ' The Const is local to this getter, so each property carries its own id. &H191 is 401
            ' in decimal, and the ids go up by one per property in file order. For example,
            ' ICON_REVERSE below uses &H192, which is 402.
            Const cIconId As Integer = &H191
            ' Only -1 means "not loaded yet". If the loader ever hands back -1, the field stays at
            ' -1 and the next read calls the loader again, so that result is never cached. Any
            ' other value, including 0, is stored and returned from then on, because nothing in
            ' this file writes the field again.
            If smICON_STATUS_PARTLY_BOOKED = -1 Then smICON_STATUS_PARTLY_BOOKED = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_STATUS_PARTLY_BOOKED")
            Return smICON_STATUS_PARTLY_BOOKED
        End Get
    End Property

    Public Shared ReadOnly Property ICON_STATUS_REVERSE() As Integer
        Get
            Const cIconId As Integer = &H192
            If smICON_STATUS_REVERSE = -1 Then smICON_STATUS_REVERSE = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_STATUS_REVERSE")
            Return smICON_STATUS_REVERSE
        End Get
    End Property

    Public Shared ReadOnly Property ICON_PREFERENCE() As Integer
        Get
            Const cIconId As Integer = &H193
            If smICON_PREFERENCE = -1 Then smICON_PREFERENCE = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_PREFERENCE")
            Return smICON_PREFERENCE
        End Get
    End Property

    Public Shared ReadOnly Property ICON_NEXT_STEP() As Integer
        Get
            Const cIconId As Integer = &H194
            If smICON_NEXT_STEP = -1 Then smICON_NEXT_STEP = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_NEXT_STEP")
            Return smICON_NEXT_STEP
        End Get
    End Property

    Public Shared ReadOnly Property ICON_PREVIOUS_STEP() As Integer
        Get
            Const cIconId As Integer = &H195
            If smICON_PREVIOUS_STEP = -1 Then smICON_PREVIOUS_STEP = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_PREVIOUS_STEP")
            Return smICON_PREVIOUS_STEP
        End Get
    End Property

    Public Shared ReadOnly Property ICON_STORNO() As Integer
        Get
            Const cIconId As Integer = &H196
            If smICON_STORNO = -1 Then smICON_STORNO = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_STORNO")
            Return smICON_STORNO
        End Get
    End Property

    Public Shared ReadOnly Property ICON_INTERCHANGE() As Integer
        Get
            Const cIconId As Integer = &H197
            If smICON_INTERCHANGE = -1 Then smICON_INTERCHANGE = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_INTERCHANGE")
            Return smICON_INTERCHANGE
        End Get
    End Property

    Public Shared ReadOnly Property ICON_CASHING_UP() As Integer
        Get
            Const cIconId As Integer = &H198
            If smICON_CASHING_UP = -1 Then smICON_CASHING_UP = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_CASHING_UP")
            Return smICON_CASHING_UP
        End Get
    End Property

    Public Shared ReadOnly Property ICON_WORKLOAD() As Integer
        Get
            Const cIconId As Integer = &H199
            If smICON_WORKLOAD = -1 Then smICON_WORKLOAD = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_WORKLOAD")
            Return smICON_WORKLOAD
        End Get
    End Property

    Public Shared ReadOnly Property ICON_PROPOSITION() As Integer
        Get
            Const cIconId As Integer = &H19A
            If smICON_PROPOSITION = -1 Then smICON_PROPOSITION = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_PROPOSITION")
            Return smICON_PROPOSITION
        End Get
    End Property

    Public Shared ReadOnly Property ICON_PRESENCE() As Integer
        Get
            Const cIconId As Integer = &H19B
            If smICON_PRESENCE = -1 Then smICON_PRESENCE = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_PRESENCE")
            Return smICON_PRESENCE
        End Get
    End Property

    Public Shared ReadOnly Property ICON_ABSENCE() As Integer
        Get
            Const cIconId As Integer = &H19C
            If smICON_ABSENCE = -1 Then smICON_ABSENCE = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_ABSENCE")
            Return smICON_ABSENCE
        End Get
    End Property

    Public Shared ReadOnly Property ICON_TIME_CONTROL() As Integer
        Get
            Const cIconId As Integer = &H19D
            If smICON_TIME_CONTROL = -1 Then smICON_TIME_CONTROL = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_TIME_CONTROL")
            Return smICON_TIME_CONTROL
        End Get
    End Property

    Public Shared ReadOnly Property ICON_POSITION_HR() As Integer
        Get
            Const cIconId As Integer = &H19E
            If smICON_POSITION_HR = -1 Then smICON_POSITION_HR = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_POSITION_HR")
            Return smICON_POSITION_HR
        End Get
    End Property

    Public Shared ReadOnly Property ICON_PARAMETER_TABLE() As Integer
        Get
            Const cIconId As Integer = &H19F
            If smICON_PARAMETER_TABLE = -1 Then smICON_PARAMETER_TABLE = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_PARAMETER_TABLE")
            Return smICON_PARAMETER_TABLE
        End Get
    End Property

    Public Shared ReadOnly Property ICON_TASK() As Integer
        Get
            Const cIconId As Integer = &H1A0
            If smICON_TASK = -1 Then smICON_TASK = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_TASK")
            Return smICON_TASK
        End Get
    End Property

    Public Shared ReadOnly Property ICON_COST_CENTER() As Integer
        Get
            Const cIconId As Integer = &H1A1
            If smICON_COST_CENTER = -1 Then smICON_COST_CENTER = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_COST_CENTER")
            Return smICON_COST_CENTER
        End Get
    End Property

    Public Shared ReadOnly Property ICON_MANAGER() As Integer
        Get
            Const cIconId As Integer = &H1A2
            If smICON_MANAGER = -1 Then smICON_MANAGER = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_MANAGER")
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
            Return TLB_WAD_DIV
        End Get
    End Property

    Public Shared ReadOnly Property ICON_QUERY() As Integer
        Get
            Const cIconId As Integer = &H1A4
            If smICON_QUERY = -1 Then smICON_QUERY = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_QUERY")
            Return smICON_QUERY
        End Get
    End Property

    Public Shared ReadOnly Property ICON_WORKFLOW_INBOX() As Integer
        Get
            Const cIconId As Integer = &H1A5
            If smICON_WORKFLOW_INBOX = -1 Then smICON_WORKFLOW_INBOX = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_WORKFLOW_INBOX")
            Return smICON_WORKFLOW_INBOX
        End Get
    End Property

    Public Shared ReadOnly Property ICON_FAST_ENTRY() As Integer
        Get
            Const cIconId As Integer = &H1A6
            If smICON_FAST_ENTRY = -1 Then smICON_FAST_ENTRY = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_FAST_ENTRY")
            Return smICON_FAST_ENTRY
        End Get
    End Property

    Public Shared ReadOnly Property ICON_LIFE_EVENTS() As Integer
        Get
            Const cIconId As Integer = &H1A7
            If smICON_LIFE_EVENTS = -1 Then smICON_LIFE_EVENTS = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_LIFE_EVENTS")
            Return smICON_LIFE_EVENTS
        End Get
    End Property

    Public Shared ReadOnly Property ICON_WORK_CENTER() As Integer
        Get
            Const cIconId As Integer = &H1A8
            If smICON_WORK_CENTER = -1 Then smICON_WORK_CENTER = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_WORK_CENTER")
            Return smICON_WORK_CENTER
        End Get
    End Property

    Public Shared ReadOnly Property ICON_GRADUATE() As Integer
        Get
            Const cIconId As Integer = &H1A9
            If smICON_GRADUATE = -1 Then smICON_GRADUATE = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_GRADUATE")
            Return smICON_GRADUATE
        End Get
    End Property

    Public Shared ReadOnly Property ICON_EXTRA() As Integer
        Get
            Const cIconId As Integer = &H1AA
            If smICON_EXTRA = -1 Then smICON_EXTRA = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_EXTRA")
            Return smICON_EXTRA
        End Get
    End Property

    Public Shared ReadOnly Property ICON_CONVERT_ALL() As Integer
        Get
            Const cIconId As Integer = &H1AB
            If smICON_CONVERT_ALL = -1 Then smICON_CONVERT_ALL = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_CONVERT_ALL")
            Return smICON_CONVERT_ALL
        End Get
    End Property

    Public Shared ReadOnly Property ICON_RELATION() As Integer
        Get
            Const cIconId As Integer = &H1AC
            If smICON_RELATION = -1 Then smICON_RELATION = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_RELATION")
            Return smICON_RELATION
        End Get
    End Property

    Public Shared ReadOnly Property ICON_CONFIGURATION() As Integer
        Get
            Const cIconId As Integer = &H1AD
            If smICON_CONFIGURATION = -1 Then smICON_CONFIGURATION = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_CONFIGURATION")
            Return smICON_CONFIGURATION
        End Get
    End Property

    Public Shared ReadOnly Property ICON_WIZARD() As Integer
        Get
            Const cIconId As Integer = &H1AE
            If smICON_WIZARD = -1 Then smICON_WIZARD = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_WIZARD")
            Return smICON_WIZARD
        End Get
    End Property

    Public Shared ReadOnly Property ICON_LED_INACTIVE() As Integer
        Get
            Const cIconId As Integer = &H1AF
            If smICON_LED_INACTIVE = -1 Then smICON_LED_INACTIVE = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_LED_INACTIVE")
            Return smICON_LED_INACTIVE
        End Get
    End Property

    Public Shared ReadOnly Property ICON_STORE() As Integer
        Get
            Const cIconId As Integer = &H1B0
            If smICON_STORE = -1 Then smICON_STORE = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_STORE")
            Return smICON_STORE
        End Get
    End Property

    Public Shared ReadOnly Property ICON_LINK() As Integer
        Get
            Const cIconId As Integer = &H1B1
            If smICON_LINK = -1 Then smICON_LINK = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_LINK")
            Return smICON_LINK
        End Get
    End Property

    Public Shared ReadOnly Property ICON_LATE_STORE() As Integer
        Get
            Const cIconId As Integer = &H1B2
            If smICON_LATE_STORE = -1 Then smICON_LATE_STORE = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_LATE_STORE")
            Return smICON_LATE_STORE
        End Get
    End Property

    Public Shared ReadOnly Property ICON_LATE_LINK() As Integer
        Get
            Const cIconId As Integer = &H1B3
            If smICON_LATE_LINK = -1 Then smICON_LATE_LINK = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_LATE_LINK")
            Return smICON_LATE_LINK
        End Get
    End Property

    Public Shared ReadOnly Property ICON_EARLY_STORE() As Integer
        Get
            Const cIconId As Integer = &H1B4
            If smICON_EARLY_STORE = -1 Then smICON_EARLY_STORE = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_EARLY_STORE")
            Return smICON_EARLY_STORE
        End Get
    End Property

    Public Shared ReadOnly Property ICON_EARLY_LINK() As Integer
        Get
            Const cIconId As Integer = &H1B5
            If smICON_EARLY_LINK = -1 Then smICON_EARLY_LINK = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_EARLY_LINK")
            Return smICON_EARLY_LINK
        End Get
    End Property

    Public Shared ReadOnly Property ICON_OO_CLASS_EVENT() As Integer
        Get
            Const cIconId As Integer = &H1B6
            If smICON_OO_CLASS_EVENT = -1 Then smICON_OO_CLASS_EVENT = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_OO_CLASS_EVENT")
            Return smICON_OO_CLASS_EVENT
        End Get
    End Property

    Public Shared ReadOnly Property ICON_OO_INST_EVENT() As Integer
        Get
            Const cIconId As Integer = &H1B7
            If smICON_OO_INST_EVENT = -1 Then smICON_OO_INST_EVENT = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_OO_INST_EVENT")
            Return smICON_OO_INST_EVENT
        End Get
    End Property

    Public Shared ReadOnly Property ICON_OO_ALIAS() As Integer
        Get
            Const cIconId As Integer = &H1B8
            If smICON_OO_ALIAS = -1 Then smICON_OO_ALIAS = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_OO_ALIAS")
            Return smICON_OO_ALIAS
        End Get
    End Property

    Public Shared ReadOnly Property ICON_OO_OBJECT() As Integer
        Get
            Const cIconId As Integer = &H1B9
            If smICON_OO_OBJECT = -1 Then smICON_OO_OBJECT = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_OO_OBJECT")
            Return smICON_OO_OBJECT
        End Get
    End Property

    Public Shared ReadOnly Property ICON_JOB() As Integer
        Get
            Const cIconId As Integer = &H1BA
            If smICON_JOB = -1 Then smICON_JOB = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_JOB")
            Return smICON_JOB
        End Get
    End Property

    Public Shared ReadOnly Property ICON_DELIVERY_DATE() As Integer
        Get
            Const cIconId As Integer = &H1BB
            If smICON_DELIVERY_DATE = -1 Then smICON_DELIVERY_DATE = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_DELIVERY_DATE")
            Return smICON_DELIVERY_DATE
        End Get
    End Property

    Public Shared ReadOnly Property ICON_DELIVERY_COMPLETE() As Integer
        Get
            Const cIconId As Integer = &H1BC
            If smICON_DELIVERY_COMPLETE = -1 Then smICON_DELIVERY_COMPLETE = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_DELIVERY_COMPLETE")
            Return smICON_DELIVERY_COMPLETE
        End Get
    End Property

    Public Shared ReadOnly Property ICON_DELIVERY_PROPOSAL() As Integer
        Get
            Const cIconId As Integer = &H1BD
            If smICON_DELIVERY_PROPOSAL = -1 Then smICON_DELIVERY_PROPOSAL = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_DELIVERY_PROPOSAL")
            Return smICON_DELIVERY_PROPOSAL
        End Get
    End Property

    Public Shared ReadOnly Property ICON_PDIR_BACK_SWITCH() As Integer
        Get
            Const cIconId As Integer = &H1BE
            If smICON_PDIR_BACK_SWITCH = -1 Then smICON_PDIR_BACK_SWITCH = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_PDIR_BACK_SWITCH")
            Return smICON_PDIR_BACK_SWITCH
        End Get
    End Property

    Public Shared ReadOnly Property ICON_PDIR_BACK() As Integer
        Get
            Const cIconId As Integer = &H1BF
            If smICON_PDIR_BACK = -1 Then smICON_PDIR_BACK = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_PDIR_BACK")
            Return smICON_PDIR_BACK
        End Get
    End Property

    Public Shared ReadOnly Property ICON_PDIR_FOREWARD() As Integer
        Get
            Const cIconId As Integer = &H1C0
            If smICON_PDIR_FOREWARD = -1 Then smICON_PDIR_FOREWARD = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_PDIR_FOREWARD")
            Return smICON_PDIR_FOREWARD
        End Get
    End Property

    Public Shared ReadOnly Property ICON_PDIR_FOREWARD_SWITCH() As Integer
        Get
            Const cIconId As Integer = &H1C1
            If smICON_PDIR_FOREWARD_SWITCH = -1 Then smICON_PDIR_FOREWARD_SWITCH = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_PDIR_FOREWARD_SWITCH")
            Return smICON_PDIR_FOREWARD_SWITCH
        End Get
    End Property

    Public Shared ReadOnly Property ICON_FINITE() As Integer
        Get
            Const cIconId As Integer = &H1C2
            If smICON_FINITE = -1 Then smICON_FINITE = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_FINITE")
            Return smICON_FINITE
        End Get
    End Property

    Public Shared ReadOnly Property ICON_NONWORK() As Integer
        Get
            Const cIconId As Integer = &H1C3
            If smICON_NONWORK = -1 Then smICON_NONWORK = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_NONWORK")
            Return smICON_NONWORK
        End Get
    End Property

    Public Shared ReadOnly Property ICON_PM_FREE() As Integer
        Get
            Const cIconId As Integer = &H1C4
            If smICON_PM_FREE = -1 Then smICON_PM_FREE = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_PM_FREE")
            Return smICON_PM_FREE
        End Get
    End Property

    Public Shared ReadOnly Property ICON_PM_INSERT() As Integer
        Get
            Const cIconId As Integer = &H1C5
            If smICON_PM_INSERT = -1 Then smICON_PM_INSERT = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_PM_INSERT")
            Return smICON_PM_INSERT
        End Get
    End Property

    Public Shared ReadOnly Property ICON_PM_PRESS() As Integer
        Get
            Const cIconId As Integer = &H1C6
            If smICON_PM_PRESS = -1 Then smICON_PM_PRESS = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_PM_PRESS")
            Return smICON_PM_PRESS
        End Get
    End Property

    Public Shared ReadOnly Property ICON_PM_ORDER() As Integer
        Get
            Const cIconId As Integer = &H1C7
            If smICON_PM_ORDER = -1 Then smICON_PM_ORDER = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_PM_ORDER")
            Return smICON_PM_ORDER
        End Get
    End Property

    Public Shared ReadOnly Property ICON_DANGEROUS_GOOD_CHECK() As Integer
        Get
            Const cIconId As Integer = &H1C8
            If smICON_DANGEROUS_GOOD_CHECK = -1 Then smICON_DANGEROUS_GOOD_CHECK = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_DANGEROUS_GOOD_CHECK")
            Return smICON_DANGEROUS_GOOD_CHECK
        End Get
    End Property

    Public Shared ReadOnly Property ICON_WORKFLOW_DOC_CREATE() As Integer
        Get
            Const cIconId As Integer = &H1C9
            If smICON_WORKFLOW_DOC_CREATE = -1 Then smICON_WORKFLOW_DOC_CREATE = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_WORKFLOW_DOC_CREATE")
            Return smICON_WORKFLOW_DOC_CREATE
        End Get
    End Property

    Public Shared ReadOnly Property ICON_WF_LINK() As Integer
        Get
            Const cIconId As Integer = &H1CA
            If smICON_WF_LINK = -1 Then smICON_WF_LINK = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_WF_LINK")
            Return smICON_WF_LINK
        End Get
    End Property

    Public Shared ReadOnly Property ICON_WF_UNLINK() As Integer
        Get
            Const cIconId As Integer = &H1CB
            If smICON_WF_UNLINK = -1 Then smICON_WF_UNLINK = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_WF_UNLINK")
            Return smICON_WF_UNLINK
        End Get
    End Property

    Public Shared ReadOnly Property ICON_WF_WORKITEM_READY() As Integer
        Get
            Const cIconId As Integer = &H1CC
            If smICON_WF_WORKITEM_READY = -1 Then smICON_WF_WORKITEM_READY = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_WF_WORKITEM_READY")
            Return smICON_WF_WORKITEM_READY
        End Get
    End Property

    Public Shared ReadOnly Property ICON_WF_WORKITEM_RESERVED() As Integer
        Get
            Const cIconId As Integer = &H1CD
            If smICON_WF_WORKITEM_RESERVED = -1 Then smICON_WF_WORKITEM_RESERVED = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_WF_WORKITEM_RESERVED")
            Return smICON_WF_WORKITEM_RESERVED
        End Get
    End Property

    Public Shared ReadOnly Property ICON_WF_WORKITEM_STARTED() As Integer
        Get
            Const cIconId As Integer = &H1CE
            If smICON_WF_WORKITEM_STARTED = -1 Then smICON_WF_WORKITEM_STARTED = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_WF_WORKITEM_STARTED")
            Return smICON_WF_WORKITEM_STARTED
        End Get
    End Property

    Public Shared ReadOnly Property ICON_WF_WORKITEM_COMMITTED() As Integer
        Get
            Const cIconId As Integer = &H1CF
            If smICON_WF_WORKITEM_COMMITTED = -1 Then smICON_WF_WORKITEM_COMMITTED = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_WF_WORKITEM_COMMITTED")
            Return smICON_WF_WORKITEM_COMMITTED
        End Get
    End Property

    Public Shared ReadOnly Property ICON_WF_WORKITEM_WAITING() As Integer
        Get
            Const cIconId As Integer = &H1D0
            If smICON_WF_WORKITEM_WAITING = -1 Then smICON_WF_WORKITEM_WAITING = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_WF_WORKITEM_WAITING")
            Return smICON_WF_WORKITEM_WAITING
        End Get
    End Property

    Public Shared ReadOnly Property ICON_WF_WORKITEM_COMPLETED() As Integer
        Get
            Const cIconId As Integer = &H1D1
            If smICON_WF_WORKITEM_COMPLETED = -1 Then smICON_WF_WORKITEM_COMPLETED = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_WF_WORKITEM_COMPLETED")
            Return smICON_WF_WORKITEM_COMPLETED
        End Get
    End Property

    Public Shared ReadOnly Property ICON_WF_WORKITEM_ERROR() As Integer
        Get
            Const cIconId As Integer = &H1D2
            If smICON_WF_WORKITEM_ERROR = -1 Then smICON_WF_WORKITEM_ERROR = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_WF_WORKITEM_ERROR")
            Return smICON_WF_WORKITEM_ERROR
        End Get
    End Property

    Public Shared ReadOnly Property ICON_WF_WORKITEM_CANCEL() As Integer
        Get
            Const cIconId As Integer = &H1D3
            If smICON_WF_WORKITEM_CANCEL = -1 Then smICON_WF_WORKITEM_CANCEL = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_WF_WORKITEM_CANCEL")
            Return smICON_WF_WORKITEM_CANCEL
        End Get
    End Property

    Public Shared ReadOnly Property ICON_WF_RESERVE_WORKITEM() As Integer
        Get
            Const cIconId As Integer = &H1D4
            If smICON_WF_RESERVE_WORKITEM = -1 Then smICON_WF_RESERVE_WORKITEM = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_WF_RESERVE_WORKITEM")
            Return smICON_WF_RESERVE_WORKITEM
        End Get
    End Property

    Public Shared ReadOnly Property ICON_WF_REPLACE_WORKITEM() As Integer
        Get
            Const cIconId As Integer = &H1D5
            If smICON_WF_REPLACE_WORKITEM = -1 Then smICON_WF_REPLACE_WORKITEM = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_WF_REPLACE_WORKITEM")
            Return smICON_WF_REPLACE_WORKITEM
        End Get
    End Property

    Public Shared ReadOnly Property ICON_PROFIT_CENTER() As Integer
        Get
            Const cIconId As Integer = &H1D6
            If smICON_PROFIT_CENTER = -1 Then smICON_PROFIT_CENTER = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_PROFIT_CENTER")
            Return smICON_PROFIT_CENTER
        End Get
    End Property

    Public Shared ReadOnly Property ICON_WF_RULE_SYSTEM() As Integer
        Get
            Const cIconId As Integer = &H1D7
            If smICON_WF_RULE_SYSTEM = -1 Then smICON_WF_RULE_SYSTEM = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_WF_RULE_SYSTEM")
            Return smICON_WF_RULE_SYSTEM
        End Get
    End Property

    Public Shared ReadOnly Property ICON_WF_PARAMETER() As Integer
        Get
            Const cIconId As Integer = &H1D8
            If smICON_WF_PARAMETER = -1 Then smICON_WF_PARAMETER = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_WF_PARAMETER")
            Return smICON_WF_PARAMETER
        End Get
    End Property

    Public Shared ReadOnly Property ICON_JAPAN() As Integer
        Get
            Const cIconId As Integer = &H1D9
            If smICON_JAPAN = -1 Then smICON_JAPAN = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_JAPAN")
            Return smICON_JAPAN
        End Get
    End Property

    Public Shared ReadOnly Property ICON_SLS() As Integer
        Get
            Const cIconId As Integer = &H1DA
            If smICON_SLS = -1 Then smICON_SLS = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_SLS")
            Return smICON_SLS
        End Get
    End Property

    Public Shared ReadOnly Property ICON_CUSTOMS() As Integer
        Get
            Const cIconId As Integer = &H1DB
            If smICON_CUSTOMS = -1 Then smICON_CUSTOMS = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_CUSTOMS")
            Return smICON_CUSTOMS
        End Get
    End Property

    Public Shared ReadOnly Property ICON_LEGAL_REG() As Integer
        Get
            Const cIconId As Integer = &H1DC
            If smICON_LEGAL_REG = -1 Then smICON_LEGAL_REG = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_LEGAL_REG")
            Return smICON_LEGAL_REG
        End Get
    End Property

    Public Shared ReadOnly Property ICON_COMPANY_CODE() As Integer
        Get
            Const cIconId As Integer = &H1DD
            If smICON_COMPANY_CODE = -1 Then smICON_COMPANY_CODE = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_COMPANY_CODE")
            Return smICON_COMPANY_CODE
        End Get
    End Property

    Public Shared ReadOnly Property ICON_UNIT_COSTING() As Integer
        Get
            Const cIconId As Integer = &H1DE
            If smICON_UNIT_COSTING = -1 Then smICON_UNIT_COSTING = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_UNIT_COSTING")
            Return smICON_UNIT_COSTING
        End Get
    End Property

    Public Shared ReadOnly Property ICON_BASE_PLANNING_OBJECT() As Integer
        Get
            Const cIconId As Integer = &H1DF
            If smICON_BASE_PLANNING_OBJECT = -1 Then smICON_BASE_PLANNING_OBJECT = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_BASE_PLANNING_OBJECT")
            Return smICON_BASE_PLANNING_OBJECT
        End Get
    End Property

    Public Shared ReadOnly Property ICON_ACTIVITY_TYPE() As Integer
        Get
            Const cIconId As Integer = &H1E0
            If smICON_ACTIVITY_TYPE = -1 Then smICON_ACTIVITY_TYPE = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_ACTIVITY_TYPE")
            Return smICON_ACTIVITY_TYPE
        End Get
    End Property

    Public Shared ReadOnly Property ICON_RENTAL_AGREEMENT() As Integer
        Get
            Const cIconId As Integer = &H1E1
            If smICON_RENTAL_AGREEMENT = -1 Then smICON_RENTAL_AGREEMENT = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_RENTAL_AGREEMENT")
            Return smICON_RENTAL_AGREEMENT
        End Get
    End Property

    Public Shared ReadOnly Property ICON_REAL_ESTATE_OBJECT() As Integer
        Get
            Const cIconId As Integer = &H1E2
            If smICON_REAL_ESTATE_OBJECT = -1 Then smICON_REAL_ESTATE_OBJECT = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_REAL_ESTATE_OBJECT")
            Return smICON_REAL_ESTATE_OBJECT
        End Get
    End Property

    Public Shared ReadOnly Property ICON_COMPLETE() As Integer
        Get
            Const cIconId As Integer = &H1E3
            If smICON_COMPLETE = -1 Then smICON_COMPLETE = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_COMPLETE")
            Return smICON_COMPLETE
        End Get
    End Property

    Public Shared ReadOnly Property ICON_PARTNER() As Integer
        Get
            Const cIconId As Integer = &H1E4
            If smICON_PARTNER = -1 Then smICON_PARTNER = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_PARTNER")
            Return smICON_PARTNER
        End Get
    End Property

    Public Shared ReadOnly Property ICON_PROTOCOL() As Integer
        Get
            Const cIconId As Integer = &H1E5
            If smICON_PROTOCOL = -1 Then smICON_PROTOCOL = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_PROTOCOL")
            Return smICON_PROTOCOL
        End Get
    End Property

    Public Shared ReadOnly Property ICON_MAINTENANCE_OBJECT_LIST() As Integer
        Get
            Const cIconId As Integer = &H1E6
            If smICON_MAINTENANCE_OBJECT_LIST = -1 Then smICON_MAINTENANCE_OBJECT_LIST = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_MAINTENANCE_OBJECT_LIST")
            Return smICON_MAINTENANCE_OBJECT_LIST
        End Get
    End Property

    Public Shared ReadOnly Property ICON_XXL() As Integer
        Get
            Const cIconId As Integer = &H1E7
            If smICON_XXL = -1 Then smICON_XXL = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_XXL")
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
            Return TLB_FMT_FONT_COLOR
        End Get
    End Property

    Public Shared ReadOnly Property ICON_ABC() As Integer
        Get
            Const cIconId As Integer = &H1E9
            If smICON_ABC = -1 Then smICON_ABC = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_ABC")
            Return smICON_ABC
        End Get
    End Property

    Public Shared ReadOnly Property ICON_ALV_VARIANT_CHOOSE() As Integer
        Get
            Const cIconId As Integer = &H1EA
            If smICON_ALV_VARIANT_CHOOSE = -1 Then smICON_ALV_VARIANT_CHOOSE = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_ALV_VARIANT_CHOOSE")
            Return smICON_ALV_VARIANT_CHOOSE
        End Get
    End Property

    Public Shared ReadOnly Property ICON_ALV_VARIANT_SAVE() As Integer
        Get
            Const cIconId As Integer = &H1EB
            If smICON_ALV_VARIANT_SAVE = -1 Then smICON_ALV_VARIANT_SAVE = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_ALV_VARIANT_SAVE")
            Return smICON_ALV_VARIANT_SAVE
        End Get
    End Property

    Public Shared ReadOnly Property ICON_EXCLUDED_CORRESPONDENCE() As Integer
        Get
            Const cIconId As Integer = &H1EC
            If smICON_EXCLUDED_CORRESPONDENCE = -1 Then smICON_EXCLUDED_CORRESPONDENCE = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_EXCLUDED_CORRESPONDENCE")
            Return smICON_EXCLUDED_CORRESPONDENCE
        End Get
    End Property

    Public Shared ReadOnly Property ICON_INCREASE_DECIMAL() As Integer
        Get
            Const cIconId As Integer = &H1ED
            If smICON_INCREASE_DECIMAL = -1 Then smICON_INCREASE_DECIMAL = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_INCREASE_DECIMAL")
            Return smICON_INCREASE_DECIMAL
        End Get
    End Property

    Public Shared ReadOnly Property ICON_DECREASE_DECIMAL() As Integer
        Get
            Const cIconId As Integer = &H1EE
            If smICON_DECREASE_DECIMAL = -1 Then smICON_DECREASE_DECIMAL = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_DECREASE_DECIMAL")
            Return smICON_DECREASE_DECIMAL
        End Get
    End Property

    Public Shared ReadOnly Property ICON_ERROR_PROTOCOL() As Integer
        Get
            Const cIconId As Integer = &H1EF
            If smICON_ERROR_PROTOCOL = -1 Then smICON_ERROR_PROTOCOL = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_ERROR_PROTOCOL")
            Return smICON_ERROR_PROTOCOL
        End Get
    End Property

    Public Shared ReadOnly Property ICON_PARTNER_SALES_ACTIVITY() As Integer
        Get
            Const cIconId As Integer = &H1F0
            If smICON_PARTNER_SALES_ACTIVITY = -1 Then smICON_PARTNER_SALES_ACTIVITY = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_PARTNER_SALES_ACTIVITY")
            Return smICON_PARTNER_SALES_ACTIVITY
        End Get
    End Property

    Public Shared ReadOnly Property ICON_PHONE_CALL_IN() As Integer
        Get
            Const cIconId As Integer = &H1F1
            If smICON_PHONE_CALL_IN = -1 Then smICON_PHONE_CALL_IN = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_PHONE_CALL_IN")
            Return smICON_PHONE_CALL_IN
        End Get
    End Property

    Public Shared ReadOnly Property ICON_NAFTA() As Integer
        Get
            Const cIconId As Integer = &H1F2
            If smICON_NAFTA = -1 Then smICON_NAFTA = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_NAFTA")
            Return smICON_NAFTA
        End Get
    End Property

    Public Shared ReadOnly Property ICON_EU() As Integer
        Get
            Const cIconId As Integer = &H1F3
            If smICON_EU = -1 Then smICON_EU = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_EU")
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
            Const cIconId As Integer = &H1F4
            If smICON_PHONE_CALL_OUT = -1 Then smICON_PHONE_CALL_OUT = BExImageServices.SAPLoadIconIfNeededReturningIndex(cIconId, "ICON_PHONE_CALL_OUT")
            Return smICON_PHONE_CALL_OUT
        End Get
    End Property

End Class
