Partial Public Class BExIcons
    ''' <summary>
    ''' Each property here returns a position in the shared image list, not an image. They all
    ''' follow one pattern. A Shared backing field holds the position, and -1 in that field means no
    ''' position has been fetched yet. The first get asks BExImageServices for it, passing a numeric
    ''' id and the icon's name. Later gets return the stored value without calling the loader again,
    ''' so the field must not be set back to -1 unless a fresh load is wanted.
    ''' </summary>
    Public Shared ReadOnly Property ICON_CONTROLLING_AREA() As Integer
        Get
            ' Only the exact value -1 triggers the load. If the loader itself returns -1, the
            ' field stays at -1 and the next get calls it again. Any other result, including 0, is
            ' kept and reused from then on.
            If smICON_CONTROLLING_AREA = -1 Then smICON_CONTROLLING_AREA = BExImageServices.SAPLoadIconIfNeededReturningIndex(501, "ICON_CONTROLLING_AREA")
            ' The Return reads the field after the If has run, so on the first get the caller
            ' receives the loader's answer straight away rather than the -1 the field held just
            ' before.
            Return smICON_CONTROLLING_AREA
        End Get
    End Property

    ''' <summary>
    ''' The id, the name string and the backing field change together from one property to the next.
    ''' When copying a block, change all three. A leftover field name would make two properties
    ''' share one cached position. A leftover id or name would make two properties ask the loader
    ''' for the same thing.
    ''' </summary>
    Public Shared ReadOnly Property ICON_DISTRIBUTION_LIST() As Integer
        Get
            ' Worked trace: with the field at -1, the loader gets 502 and
            ' "ICON_DISTRIBUTION_LIST". If it answered 12, the field becomes 12, and this get and
            ' every later one return 12 without another call.
            If smICON_DISTRIBUTION_LIST = -1 Then smICON_DISTRIBUTION_LIST = BExImageServices.SAPLoadIconIfNeededReturningIndex(502, "ICON_DISTRIBUTION_LIST")
            ' Returning the field rather than the loader's result directly keeps one path for
            ' first and later gets. Both go through the same stored value.
            Return smICON_DISTRIBUTION_LIST
        End Get
    End Property

    ''' <summary>
    ''' Being ReadOnly, the property offers callers no way to reset its cache. Only code inside
    ''' BExIcons can write the field back to -1 to force a fresh load.
    ''' </summary>
    Public Shared ReadOnly Property ICON_MAIL_SAP_UNREAD() As Integer
        Get
            ' The single-line If guards the whole assignment. The loader call on the right is not
            ' evaluated at all once the field holds anything other than -1.
            If smICON_MAIL_SAP_UNREAD = -1 Then smICON_MAIL_SAP_UNREAD = BExImageServices.SAPLoadIconIfNeededReturningIndex(503, "ICON_MAIL_SAP_UNREAD")
            Return smICON_MAIL_SAP_UNREAD
        End Get
    End Property

    ''' <summary>
    ''' Read and unread mail use separate ids, 504 and 503, and separate fields. A list that shows
    ''' both states reads two properties and may cause two loader calls.
    ''' </summary>
    Public Shared ReadOnly Property ICON_MAIL_SAP_READ() As Integer
        Get
            ' If the field's starting value were anything but -1, this test would never pass. The
            ' property would then return that starting value without ever calling the loader.
            If smICON_MAIL_SAP_READ = -1 Then smICON_MAIL_SAP_READ = BExImageServices.SAPLoadIconIfNeededReturningIndex(504, "ICON_MAIL_SAP_READ")
            Return smICON_MAIL_SAP_READ
        End Get
    End Property

    ''' <summary>
    ''' The open envelope at 505 and the closed envelope at 506 are loaded independently. Reading
    ''' one leaves the other's field at -1 until it is read itself.
    ''' </summary>
    Public Shared ReadOnly Property ICON_ENVELOPE_OPEN() As Integer
        Get
            ' The name passed matches the property's own name character for character, as it does
            ' in every loading property here, alongside the id 505.
            If smICON_ENVELOPE_OPEN = -1 Then smICON_ENVELOPE_OPEN = BExImageServices.SAPLoadIconIfNeededReturningIndex(505, "ICON_ENVELOPE_OPEN")
            Return smICON_ENVELOPE_OPEN
        End Get
    End Property

    Public Shared ReadOnly Property ICON_ENVELOPE_CLOSED() As Integer
        Get
            ' A first get passes 506. This is the last id before 508, because the property that
            ' follows returns another property's value instead of loading.
            If smICON_ENVELOPE_CLOSED = -1 Then smICON_ENVELOPE_CLOSED = BExImageServices.SAPLoadIconIfNeededReturningIndex(506, "ICON_ENVELOPE_CLOSED")
            Return smICON_ENVELOPE_CLOSED
        End Get
    End Property

    ''' <summary>
    ''' This property keeps no field of its own and loads nothing. It returns whatever ICON_HTM
    ''' yields, so both show the same image, and any change to ICON_HTM also changes this one. The
    ''' ids otherwise run in order here, but 507, which would fall between 506 and 508, is not
    ''' passed anywhere in this file.
    ''' </summary>
    Public Shared ReadOnly Property ICON_OFFICE_DOCUMENT() As Integer
        Get
            ' Nothing here compares against -1, so every get runs the full get of ICON_HTM.
            ' Whether that loads or returns a stored value is decided there alone.
            Return ICON_HTM
        End Get
    End Property

    ''' <summary>
    ''' Its counterpart ICON_REMOVE_FROM_SELECTION sits much later at 594 with its own field.
    ''' Including and removing therefore never share a position.
    ''' </summary>
    Public Shared ReadOnly Property ICON_INCLUDE_IN_SELECTION() As Integer
        Get
            ' Loading resumes here with 508, and ids then rise by one per property without a break
            ' up to 571.
            If smICON_INCLUDE_IN_SELECTION = -1 Then smICON_INCLUDE_IN_SELECTION = BExImageServices.SAPLoadIconIfNeededReturningIndex(508, "ICON_INCLUDE_IN_SELECTION")
            Return smICON_INCLUDE_IN_SELECTION
        End Get
    End Property

    Public Shared ReadOnly Property ICON_WF_WORKITEM_OL() As Integer
        Get
            ' With the field at -1 the loader is asked for 509. Any result other than -1 is kept
            ' for the rest of the run.
            If smICON_WF_WORKITEM_OL = -1 Then smICON_WF_WORKITEM_OL = BExImageServices.SAPLoadIconIfNeededReturningIndex(509, "ICON_WF_WORKITEM_OL")
            Return smICON_WF_WORKITEM_OL
        End Get
    End Property

    ''' <summary>
    ''' 510, 511 and 514 cover handling-unit variants. 512 and 513, for packing and unpacking, sit
    ''' between them.
    ''' </summary>
    Public Shared ReadOnly Property ICON_NEW_HANDLING_UNIT() As Integer
        Get
            ' On its first get this asks the loader for 510. It does not touch the field of
            ' ICON_NEW_HANDLING_IF_FULL, which stays -1 until that property is read.
            If smICON_NEW_HANDLING_UNIT = -1 Then smICON_NEW_HANDLING_UNIT = BExImageServices.SAPLoadIconIfNeededReturningIndex(510, "ICON_NEW_HANDLING_UNIT")
            Return smICON_NEW_HANDLING_UNIT
        End Get
    End Property

    Public Shared ReadOnly Property ICON_NEW_HANDLING_IF_FULL() As Integer
        Get
            ' The id is 511. The field name and the name string both end in IF_FULL, matching the
            ' property, so copying this block needs all three parts changed together.
            If smICON_NEW_HANDLING_IF_FULL = -1 Then smICON_NEW_HANDLING_IF_FULL = BExImageServices.SAPLoadIconIfNeededReturningIndex(511, "ICON_NEW_HANDLING_IF_FULL")
            Return smICON_NEW_HANDLING_IF_FULL
        End Get
    End Property

    Public Shared ReadOnly Property ICON_PACKING() As Integer
        Get
            ' Packing loads 512 and unpacking loads 513 in the next property. The two fields are
            ' separate, so each image is fetched the first time it is needed.
            If smICON_PACKING = -1 Then smICON_PACKING = BExImageServices.SAPLoadIconIfNeededReturningIndex(512, "ICON_PACKING")
            Return smICON_PACKING
        End Get
    End Property

    Public Shared ReadOnly Property ICON_UNPACK() As Integer
        Get
            ' A get here costs one loader call at most once, unless the loader keeps answering -1.
            If smICON_UNPACK = -1 Then smICON_UNPACK = BExImageServices.SAPLoadIconIfNeededReturningIndex(513, "ICON_UNPACK")
            Return smICON_UNPACK
        End Get
    End Property

    Public Shared ReadOnly Property ICON_EMPTY_HANDLING_UNIT() As Integer
        Get
            ' Trace: the field is -1, so 514 and "ICON_EMPTY_HANDLING_UNIT" go to the loader. The
            ' returned position is stored and returned.
            If smICON_EMPTY_HANDLING_UNIT = -1 Then smICON_EMPTY_HANDLING_UNIT = BExImageServices.SAPLoadIconIfNeededReturningIndex(514, "ICON_EMPTY_HANDLING_UNIT")
            Return smICON_EMPTY_HANDLING_UNIT
        End Get
    End Property

    Public Shared ReadOnly Property ICON_LIGHT_OUT() As Integer
        Get
            ' The id is 515, the single id between the handling-unit group and the project group
            ' that starts at 516.
            If smICON_LIGHT_OUT = -1 Then smICON_LIGHT_OUT = BExImageServices.SAPLoadIconIfNeededReturningIndex(515, "ICON_LIGHT_OUT")
            Return smICON_LIGHT_OUT
        End Get
    End Property

    ''' <summary>
    ''' 516 through 521 form one run of project-related icons. Each property has its own field, so
    ''' loading the definition icon loads none of the others.
    ''' </summary>
    Public Shared ReadOnly Property ICON_PS_PROJECT_DEFINITION() As Integer
        Get
            If smICON_PS_PROJECT_DEFINITION = -1 Then smICON_PS_PROJECT_DEFINITION = BExImageServices.SAPLoadIconIfNeededReturningIndex(516, "ICON_PS_PROJECT_DEFINITION")
            Return smICON_PS_PROJECT_DEFINITION
        End Get
    End Property

    Public Shared ReadOnly Property ICON_PS_WBS_ELEMENT() As Integer
        Get
            ' The id passed is 517, and the name string must keep "ICON_PS_WBS_ELEMENT" exactly as
            ' the property is named.
            If smICON_PS_WBS_ELEMENT = -1 Then smICON_PS_WBS_ELEMENT = BExImageServices.SAPLoadIconIfNeededReturningIndex(517, "ICON_PS_WBS_ELEMENT")
            Return smICON_PS_WBS_ELEMENT
        End Get
    End Property

    Public Shared ReadOnly Property ICON_PS_NETWORK_HEADER() As Integer
        Get
            ' 518 for the network header and 519 for the network activity are adjacent but
            ' independent. One loader call for each, on first use.
            If smICON_PS_NETWORK_HEADER = -1 Then smICON_PS_NETWORK_HEADER = BExImageServices.SAPLoadIconIfNeededReturningIndex(518, "ICON_PS_NETWORK_HEADER")
            Return smICON_PS_NETWORK_HEADER
        End Get
    End Property

    Public Shared ReadOnly Property ICON_PS_NETWORK_ACTIVITY() As Integer
        Get
            If smICON_PS_NETWORK_ACTIVITY = -1 Then smICON_PS_NETWORK_ACTIVITY = BExImageServices.SAPLoadIconIfNeededReturningIndex(519, "ICON_PS_NETWORK_ACTIVITY")
            Return smICON_PS_NETWORK_ACTIVITY
        End Get
    End Property

    Public Shared ReadOnly Property ICON_PS_ACTIVITY_ELEMENT() As Integer
        Get
            ' The id is 520. Its field is separate from ICON_PS_NETWORK_ACTIVITY's, despite the
            ' similar name.
            If smICON_PS_ACTIVITY_ELEMENT = -1 Then smICON_PS_ACTIVITY_ELEMENT = BExImageServices.SAPLoadIconIfNeededReturningIndex(520, "ICON_PS_ACTIVITY_ELEMENT")
            Return smICON_PS_ACTIVITY_ELEMENT
        End Get
    End Property

    Public Shared ReadOnly Property ICON_PS_RELATIONSHIP() As Integer
        Get
            ' 521 closes the project run. The next id, 522, belongs to the general status icon.
            If smICON_PS_RELATIONSHIP = -1 Then smICON_PS_RELATIONSHIP = BExImageServices.SAPLoadIconIfNeededReturningIndex(521, "ICON_PS_RELATIONSHIP")
            Return smICON_PS_RELATIONSHIP
        End Get
    End Property

    ''' <summary>
    ''' ICON_STATUS at 522, ICON_SPOOL_STATUS at 534 and ICON_STATUS_OVERVIEW at 549 have similar
    ''' names but three ids and three fields. Reading one never fills another.
    ''' </summary>
    Public Shared ReadOnly Property ICON_STATUS() As Integer
        Get
            If smICON_STATUS = -1 Then smICON_STATUS = BExImageServices.SAPLoadIconIfNeededReturningIndex(522, "ICON_STATUS")
            Return smICON_STATUS
        End Get
    End Property

    Public Shared ReadOnly Property ICON_BATCH() As Integer
        Get
            ' The first get passes 523, and the stored position is reused on every later get.
            If smICON_BATCH = -1 Then smICON_BATCH = BExImageServices.SAPLoadIconIfNeededReturningIndex(523, "ICON_BATCH")
            Return smICON_BATCH
        End Get
    End Property

    Public Shared ReadOnly Property ICON_ADMINISTRATIVE_DATA() As Integer
        Get
            ' The id is 524. If the loader returns -1 each time, every get of this property calls
            ' it again.
            If smICON_ADMINISTRATIVE_DATA = -1 Then smICON_ADMINISTRATIVE_DATA = BExImageServices.SAPLoadIconIfNeededReturningIndex(524, "ICON_ADMINISTRATIVE_DATA")
            Return smICON_ADMINISTRATIVE_DATA
        End Get
    End Property

    Public Shared ReadOnly Property ICON_STOCK() As Integer
        Get
            ' The id is 525, and the name string repeats the property name so the loader receives
            ' both.
            If smICON_STOCK = -1 Then smICON_STOCK = BExImageServices.SAPLoadIconIfNeededReturningIndex(525, "ICON_STOCK")
            Return smICON_STOCK
        End Get
    End Property

    Public Shared ReadOnly Property ICON_ACCOUNT_ASSIGNMENT() As Integer
        Get
            ' The first get sends 526 and "ICON_ACCOUNT_ASSIGNMENT" to the loader.
            If smICON_ACCOUNT_ASSIGNMENT = -1 Then smICON_ACCOUNT_ASSIGNMENT = BExImageServices.SAPLoadIconIfNeededReturningIndex(526, "ICON_ACCOUNT_ASSIGNMENT")
            Return smICON_ACCOUNT_ASSIGNMENT
        End Get
    End Property

    Public Shared ReadOnly Property ICON_LOT_ORIGIN() As Integer
        Get
            ' 527 for lot origin and 528 for inspection lot are loaded separately.
            If smICON_LOT_ORIGIN = -1 Then smICON_LOT_ORIGIN = BExImageServices.SAPLoadIconIfNeededReturningIndex(527, "ICON_LOT_ORIGIN")
            Return smICON_LOT_ORIGIN
        End Get
    End Property

    Public Shared ReadOnly Property ICON_INSPECTION_LOT() As Integer
        Get
            ' Trace: a first get with the field at -1 passes 528. A stored 0 would afterwards be
            ' returned as is, with no reload.
            If smICON_INSPECTION_LOT = -1 Then smICON_INSPECTION_LOT = BExImageServices.SAPLoadIconIfNeededReturningIndex(528, "ICON_INSPECTION_LOT")
            Return smICON_INSPECTION_LOT
        End Get
    End Property

    Public Shared ReadOnly Property ICON_SHOW_EXTERNAL_JOBS() As Integer
        Get
            ' The id is 529, and later gets return the cached position.
            If smICON_SHOW_EXTERNAL_JOBS = -1 Then smICON_SHOW_EXTERNAL_JOBS = BExImageServices.SAPLoadIconIfNeededReturningIndex(529, "ICON_SHOW_EXTERNAL_JOBS")
            Return smICON_SHOW_EXTERNAL_JOBS
        End Get
    End Property

    Public Shared ReadOnly Property ICON_SPOOL_REQUEST() As Integer
        Get
            ' The spool request uses 530. The spool status at 534 and the spool server at 583 each
            ' cache their own position.
            If smICON_SPOOL_REQUEST = -1 Then smICON_SPOOL_REQUEST = BExImageServices.SAPLoadIconIfNeededReturningIndex(530, "ICON_SPOOL_REQUEST")
            Return smICON_SPOOL_REQUEST
        End Get
    End Property

    Public Shared ReadOnly Property ICON_OUTPUT_REQUEST() As Integer
        Get
            ' The id is 531, fetched once and then reused.
            If smICON_OUTPUT_REQUEST = -1 Then smICON_OUTPUT_REQUEST = BExImageServices.SAPLoadIconIfNeededReturningIndex(531, "ICON_OUTPUT_REQUEST")
            Return smICON_OUTPUT_REQUEST
        End Get
    End Property

    ''' <summary>
    ''' Deleting favorites uses 532 and inserting them uses 535. They are not adjacent, so a copy
    ''' that assumes consecutive ids for the pair would be wrong.
    ''' </summary>
    Public Shared ReadOnly Property ICON_DELETE_FAVORITES() As Integer
        Get
            If smICON_DELETE_FAVORITES = -1 Then smICON_DELETE_FAVORITES = BExImageServices.SAPLoadIconIfNeededReturningIndex(532, "ICON_DELETE_FAVORITES")
            Return smICON_DELETE_FAVORITES
        End Get
    End Property

    Public Shared ReadOnly Property ICON_SHOW_EVENTS() As Integer
        Get
            ' The id is 533, passed with the matching name on first get only.
            If smICON_SHOW_EVENTS = -1 Then smICON_SHOW_EVENTS = BExImageServices.SAPLoadIconIfNeededReturningIndex(533, "ICON_SHOW_EVENTS")
            Return smICON_SHOW_EVENTS
        End Get
    End Property

    Public Shared ReadOnly Property ICON_SPOOL_STATUS() As Integer
        Get
            ' The id is 534, with its own field apart from ICON_SPOOL_REQUEST's.
            If smICON_SPOOL_STATUS = -1 Then smICON_SPOOL_STATUS = BExImageServices.SAPLoadIconIfNeededReturningIndex(534, "ICON_SPOOL_STATUS")
            Return smICON_SPOOL_STATUS
        End Get
    End Property

    Public Shared ReadOnly Property ICON_INSERT_FAVORITES() As Integer
        Get
            ' The id is 535, the insert counterpart of 532 above.
            If smICON_INSERT_FAVORITES = -1 Then smICON_INSERT_FAVORITES = BExImageServices.SAPLoadIconIfNeededReturningIndex(535, "ICON_INSERT_FAVORITES")
            Return smICON_INSERT_FAVORITES
        End Get
    End Property

    Public Shared ReadOnly Property ICON_PRINT_WITH_PARAMETERS() As Integer
        Get
            ' The first get passes 536. The cached value is returned from then on.
            If smICON_PRINT_WITH_PARAMETERS = -1 Then smICON_PRINT_WITH_PARAMETERS = BExImageServices.SAPLoadIconIfNeededReturningIndex(536, "ICON_PRINT_WITH_PARAMETERS")
            Return smICON_PRINT_WITH_PARAMETERS
        End Get
    End Property

    Public Shared ReadOnly Property ICON_USED_RELATION() As Integer
        Get
            ' Used relations take 537 and mapped relations take 538, each with its own cache.
            If smICON_USED_RELATION = -1 Then smICON_USED_RELATION = BExImageServices.SAPLoadIconIfNeededReturningIndex(537, "ICON_USED_RELATION")
            Return smICON_USED_RELATION
        End Get
    End Property

    Public Shared ReadOnly Property ICON_MAPPED_RELATION() As Integer
        Get
            If smICON_MAPPED_RELATION = -1 Then smICON_MAPPED_RELATION = BExImageServices.SAPLoadIconIfNeededReturningIndex(538, "ICON_MAPPED_RELATION")
            Return smICON_MAPPED_RELATION
        End Get
    End Property

    Public Shared ReadOnly Property ICON_CREATE_COPY() As Integer
        Get
            ' The id is 539, and the loader is called only while the field is -1.
            If smICON_CREATE_COPY = -1 Then smICON_CREATE_COPY = BExImageServices.SAPLoadIconIfNeededReturningIndex(539, "ICON_CREATE_COPY")
            Return smICON_CREATE_COPY
        End Get
    End Property

    Public Shared ReadOnly Property ICON_FLUSH() As Integer
        Get
            ' The id is 540, passed once with "ICON_FLUSH".
            If smICON_FLUSH = -1 Then smICON_FLUSH = BExImageServices.SAPLoadIconIfNeededReturningIndex(540, "ICON_FLUSH")
            Return smICON_FLUSH
        End Get
    End Property

    Public Shared ReadOnly Property ICON_DEFECT() As Integer
        Get
            ' The id is 541. The property directly after it starts the BW run at 542.
            If smICON_DEFECT = -1 Then smICON_DEFECT = BExImageServices.SAPLoadIconIfNeededReturningIndex(541, "ICON_DEFECT")
            Return smICON_DEFECT
        End Get
    End Property

    ''' <summary>
    ''' 542 to 546 load BW icons. Further BW ones appear at 593 and at 595 to 597, each with its own
    ''' field, so they are spread across the file rather than grouped.
    ''' </summary>
    Public Shared ReadOnly Property ICON_BW_GIS() As Integer
        Get
            If smICON_BW_GIS = -1 Then smICON_BW_GIS = BExImageServices.SAPLoadIconIfNeededReturningIndex(542, "ICON_BW_GIS")
            Return smICON_BW_GIS
        End Get
    End Property

    Public Shared ReadOnly Property ICON_BW_INFO_CUBE_SAP() As Integer
        Get
            ' The cube icons ending in SAP (543) and INA (544) differ only in suffix. Their ids,
            ' strings and fields must each keep that suffix to stay apart.
            If smICON_BW_INFO_CUBE_SAP = -1 Then smICON_BW_INFO_CUBE_SAP = BExImageServices.SAPLoadIconIfNeededReturningIndex(543, "ICON_BW_INFO_CUBE_SAP")
            Return smICON_BW_INFO_CUBE_SAP
        End Get
    End Property

    Public Shared ReadOnly Property ICON_BW_INFO_CUBE_INA() As Integer
        Get
            If smICON_BW_INFO_CUBE_INA = -1 Then smICON_BW_INFO_CUBE_INA = BExImageServices.SAPLoadIconIfNeededReturningIndex(544, "ICON_BW_INFO_CUBE_INA")
            Return smICON_BW_INFO_CUBE_INA
        End Get
    End Property

    Public Shared ReadOnly Property ICON_BW_INFO_OBJECT_CATALOGUE() As Integer
        Get
            ' The id is 545. This is the longest name string in this run, and it must still match
            ' the property exactly.
            If smICON_BW_INFO_OBJECT_CATALOGUE = -1 Then smICON_BW_INFO_OBJECT_CATALOGUE = BExImageServices.SAPLoadIconIfNeededReturningIndex(545, "ICON_BW_INFO_OBJECT_CATALOGUE")
            Return smICON_BW_INFO_OBJECT_CATALOGUE
        End Get
    End Property

    Public Shared ReadOnly Property ICON_BW_SUGGEST_VALUE() As Integer
        Get
            ' The id is 546, the last of the first BW run.
            If smICON_BW_SUGGEST_VALUE = -1 Then smICON_BW_SUGGEST_VALUE = BExImageServices.SAPLoadIconIfNeededReturningIndex(546, "ICON_BW_SUGGEST_VALUE")
            Return smICON_BW_SUGGEST_VALUE
        End Get
    End Property

    Public Shared ReadOnly Property ICON_DOC_POSITION_PROPOSAL() As Integer
        Get
            ' The document icons use 547, 550 and 551. Customer master data at 548 and status
            ' overview at 549 fall between them.
            If smICON_DOC_POSITION_PROPOSAL = -1 Then smICON_DOC_POSITION_PROPOSAL = BExImageServices.SAPLoadIconIfNeededReturningIndex(547, "ICON_DOC_POSITION_PROPOSAL")
            Return smICON_DOC_POSITION_PROPOSAL
        End Get
    End Property

    Public Shared ReadOnly Property ICON_CUSTOMER_MASTER_DATA_LIST() As Integer
        Get
            ' The id is 548, fetched on first get and reused after.
            If smICON_CUSTOMER_MASTER_DATA_LIST = -1 Then smICON_CUSTOMER_MASTER_DATA_LIST = BExImageServices.SAPLoadIconIfNeededReturningIndex(548, "ICON_CUSTOMER_MASTER_DATA_LIST")
            Return smICON_CUSTOMER_MASTER_DATA_LIST
        End Get
    End Property

    Public Shared ReadOnly Property ICON_STATUS_OVERVIEW() As Integer
        Get
            If smICON_STATUS_OVERVIEW = -1 Then smICON_STATUS_OVERVIEW = BExImageServices.SAPLoadIconIfNeededReturningIndex(549, "ICON_STATUS_OVERVIEW")
            Return smICON_STATUS_OVERVIEW
        End Get
    End Property

    Public Shared ReadOnly Property ICON_DOC_HEADER_DETAIL() As Integer
        Get
            ' Header detail takes 550 and item detail takes 551. These are separate caches for a
            ' pair usually shown together.
            If smICON_DOC_HEADER_DETAIL = -1 Then smICON_DOC_HEADER_DETAIL = BExImageServices.SAPLoadIconIfNeededReturningIndex(550, "ICON_DOC_HEADER_DETAIL")
            Return smICON_DOC_HEADER_DETAIL
        End Get
    End Property

    Public Shared ReadOnly Property ICON_DOC_ITEM_DETAIL() As Integer
        Get
            If smICON_DOC_ITEM_DETAIL = -1 Then smICON_DOC_ITEM_DETAIL = BExImageServices.SAPLoadIconIfNeededReturningIndex(551, "ICON_DOC_ITEM_DETAIL")
            Return smICON_DOC_ITEM_DETAIL
        End Get
    End Property

    Public Shared ReadOnly Property ICON_AVAILABILITY_CHECK() As Integer
        Get
            ' Availability check at 552 and availability display at 555 are separate ids. Reading
            ' one does not load the other.
            If smICON_AVAILABILITY_CHECK = -1 Then smICON_AVAILABILITY_CHECK = BExImageServices.SAPLoadIconIfNeededReturningIndex(552, "ICON_AVAILABILITY_CHECK")
            Return smICON_AVAILABILITY_CHECK
        End Get
    End Property

    Public Shared ReadOnly Property ICON_PRICE() As Integer
        Get
            ' The id is 553, loaded only while the field holds -1.
            If smICON_PRICE = -1 Then smICON_PRICE = BExImageServices.SAPLoadIconIfNeededReturningIndex(553, "ICON_PRICE")
            Return smICON_PRICE
        End Get
    End Property

    Public Shared ReadOnly Property ICON_SCHEDULE_LINE() As Integer
        Get
            ' The id is 554, passed together with "ICON_SCHEDULE_LINE".
            If smICON_SCHEDULE_LINE = -1 Then smICON_SCHEDULE_LINE = BExImageServices.SAPLoadIconIfNeededReturningIndex(554, "ICON_SCHEDULE_LINE")
            Return smICON_SCHEDULE_LINE
        End Get
    End Property

    Public Shared ReadOnly Property ICON_AVAILABILITY_DISPLAY() As Integer
        Get
            If smICON_AVAILABILITY_DISPLAY = -1 Then smICON_AVAILABILITY_DISPLAY = BExImageServices.SAPLoadIconIfNeededReturningIndex(555, "ICON_AVAILABILITY_DISPLAY")
            Return smICON_AVAILABILITY_DISPLAY
        End Get
    End Property

    Public Shared ReadOnly Property ICON_STATISTICS() As Integer
        Get
            ' The id is 556, and the stored value is returned on every later get.
            If smICON_STATISTICS = -1 Then smICON_STATISTICS = BExImageServices.SAPLoadIconIfNeededReturningIndex(556, "ICON_STATISTICS")
            Return smICON_STATISTICS
        End Get
    End Property

    Public Shared ReadOnly Property ICON_CLAIM() As Integer
        Get
            ' The id is 557.
            If smICON_CLAIM = -1 Then smICON_CLAIM = BExImageServices.SAPLoadIconIfNeededReturningIndex(557, "ICON_CLAIM")
            Return smICON_CLAIM
        End Get
    End Property

    Public Shared ReadOnly Property ICON_PLANNING_SITUATION() As Integer
        Get
            ' The id is 558, and later gets skip the loader.
            If smICON_PLANNING_SITUATION = -1 Then smICON_PLANNING_SITUATION = BExImageServices.SAPLoadIconIfNeededReturningIndex(558, "ICON_PLANNING_SITUATION")
            Return smICON_PLANNING_SITUATION
        End Get
    End Property

    Public Shared ReadOnly Property ICON_CHANGE_ORDER() As Integer
        Get
            ' The id is 559.
            If smICON_CHANGE_ORDER = -1 Then smICON_CHANGE_ORDER = BExImageServices.SAPLoadIconIfNeededReturningIndex(559, "ICON_CHANGE_ORDER")
            Return smICON_CHANGE_ORDER
        End Get
    End Property

    Public Shared ReadOnly Property ICON_PRODUCT_REQUIREMENTS() As Integer
        Get
            ' Product requirements use 560 and product receipts use 561, with independent fields.
            If smICON_PRODUCT_REQUIREMENTS = -1 Then smICON_PRODUCT_REQUIREMENTS = BExImageServices.SAPLoadIconIfNeededReturningIndex(560, "ICON_PRODUCT_REQUIREMENTS")
            Return smICON_PRODUCT_REQUIREMENTS
        End Get
    End Property

    Public Shared ReadOnly Property ICON_PRODUCT_RECEIPTS() As Integer
        Get
            If smICON_PRODUCT_RECEIPTS = -1 Then smICON_PRODUCT_RECEIPTS = BExImageServices.SAPLoadIconIfNeededReturningIndex(561, "ICON_PRODUCT_RECEIPTS")
            Return smICON_PRODUCT_RECEIPTS
        End Get
    End Property

    Public Shared ReadOnly Property ICON_ATTACHMENT() As Integer
        Get
            ' The id is 562. Each later get returns the position stored by the first successful
            ' load.
            If smICON_ATTACHMENT = -1 Then smICON_ATTACHMENT = BExImageServices.SAPLoadIconIfNeededReturningIndex(562, "ICON_ATTACHMENT")
            Return smICON_ATTACHMENT
        End Get
    End Property

    ''' <summary>
    ''' The closed folder at 563 and the open folder at 564 are loaded separately. A tree that swaps
    ''' between them reads both properties, each loaded on its own first use.
    ''' </summary>
    Public Shared ReadOnly Property ICON_CLOSED_FOLDER() As Integer
        Get
            If smICON_CLOSED_FOLDER = -1 Then smICON_CLOSED_FOLDER = BExImageServices.SAPLoadIconIfNeededReturningIndex(563, "ICON_CLOSED_FOLDER")
            Return smICON_CLOSED_FOLDER
        End Get
    End Property

    Public Shared ReadOnly Property ICON_OPEN_FOLDER() As Integer
        Get
            If smICON_OPEN_FOLDER = -1 Then smICON_OPEN_FOLDER = BExImageServices.SAPLoadIconIfNeededReturningIndex(564, "ICON_OPEN_FOLDER")
            Return smICON_OPEN_FOLDER
        End Get
    End Property

    Public Shared ReadOnly Property ICON_OBJECT_FOLDER() As Integer
        Get
            ' The id is 565.
            If smICON_OBJECT_FOLDER = -1 Then smICON_OBJECT_FOLDER = BExImageServices.SAPLoadIconIfNeededReturningIndex(565, "ICON_OBJECT_FOLDER")
            Return smICON_OBJECT_FOLDER
        End Get
    End Property

    Public Shared ReadOnly Property ICON_OUTBOX() As Integer
        Get
            ' The id is 566.
            If smICON_OUTBOX = -1 Then smICON_OUTBOX = BExImageServices.SAPLoadIconIfNeededReturningIndex(566, "ICON_OUTBOX")
            Return smICON_OUTBOX
        End Get
    End Property

    Public Shared ReadOnly Property ICON_RESUBMISSION() As Integer
        Get
            ' The id is 567.
            If smICON_RESUBMISSION = -1 Then smICON_RESUBMISSION = BExImageServices.SAPLoadIconIfNeededReturningIndex(567, "ICON_RESUBMISSION")
            Return smICON_RESUBMISSION
        End Get
    End Property

    Public Shared ReadOnly Property ICON_PRIVATE_FILES() As Integer
        Get
            ' Private files use 568 and public files use 569, as two independent cached positions.
            If smICON_PRIVATE_FILES = -1 Then smICON_PRIVATE_FILES = BExImageServices.SAPLoadIconIfNeededReturningIndex(568, "ICON_PRIVATE_FILES")
            Return smICON_PRIVATE_FILES
        End Get
    End Property

    Public Shared ReadOnly Property ICON_PUBLIC_FILES() As Integer
        Get
            If smICON_PUBLIC_FILES = -1 Then smICON_PUBLIC_FILES = BExImageServices.SAPLoadIconIfNeededReturningIndex(569, "ICON_PUBLIC_FILES")
            Return smICON_PUBLIC_FILES
        End Get
    End Property

    Public Shared ReadOnly Property ICON_SUBSCRIPTION() As Integer
        Get
            ' The id is 570.
            If smICON_SUBSCRIPTION = -1 Then smICON_SUBSCRIPTION = BExImageServices.SAPLoadIconIfNeededReturningIndex(570, "ICON_SUBSCRIPTION")
            Return smICON_SUBSCRIPTION
        End Get
    End Property

    Public Shared ReadOnly Property ICON_AVERAGE() As Integer
        Get
            ' The id is 571, the last consecutive id before the six formatting properties that
            ' pass none.
            If smICON_AVERAGE = -1 Then smICON_AVERAGE = BExImageServices.SAPLoadIconIfNeededReturningIndex(571, "ICON_AVERAGE")
            Return smICON_AVERAGE
        End Get
    End Property

    ''' <summary>
    ''' Bold through center alignment reuse the TLB_FMT_ entries, so the two names share one
    ''' image-list position and no second image is loaded. None of these six caches anything here.
    ''' When and how the value is fetched is decided by the TLB_FMT_ property each one returns.
    ''' </summary>
    Public Shared ReadOnly Property ICON_BOLD() As Integer
        Get
            ' Each of the six returns the TLB_FMT_ property with the same suffix. Since all are
            ' Integer, pairing a name with the wrong TLB_FMT_ property would still compile and
            ' would show the wrong image.
            Return TLB_FMT_BOLD
        End Get
    End Property

    Public Shared ReadOnly Property ICON_ITALIC() As Integer
        Get
            ' Italic forwards to TLB_FMT_ITALIC on every get, because nothing is stored here.
            Return TLB_FMT_ITALIC
        End Get
    End Property

    Public Shared ReadOnly Property ICON_UNDERLINE() As Integer
        Get
            ' Underline forwards to TLB_FMT_UNDERLINE.
            Return TLB_FMT_UNDERLINE
        End Get
    End Property

    Public Shared ReadOnly Property ICON_ALIGN_LEFT() As Integer
        Get
            ' Left alignment forwards to TLB_FMT_ALIGN_LEFT.
            Return TLB_FMT_ALIGN_LEFT
        End Get
    End Property

    Public Shared ReadOnly Property ICON_ALIGN_RIGHT() As Integer
        Get
            ' Right alignment forwards to TLB_FMT_ALIGN_RIGHT.
            Return TLB_FMT_ALIGN_RIGHT
        End Get
    End Property

    Public Shared ReadOnly Property ICON_ALIGN_CENTER() As Integer
        Get
            ' Center alignment forwards to TLB_FMT_ALIGN_CENTER, the last of the six forwarding
            ' properties.
            Return TLB_FMT_ALIGN_CENTER
        End Get
    End Property

    ''' <summary>
    ''' The ids resume at 578. The six properties above have no id of their own, and 572 to 577 are
    ''' not passed anywhere in this file.
    ''' </summary>
    Public Shared ReadOnly Property ICON_JUSTIFIED() As Integer
        Get
            ' Unlike the alignment icons just above, justification does not forward to a TLB_FMT_
            ' property. It keeps its own field and loads 578 itself.
            If smICON_JUSTIFIED = -1 Then smICON_JUSTIFIED = BExImageServices.SAPLoadIconIfNeededReturningIndex(578, "ICON_JUSTIFIED")
            Return smICON_JUSTIFIED
        End Get
    End Property

    Public Shared ReadOnly Property ICON_COLOR() As Integer
        Get
            ' The id is 579, and the loader is called only while the field is -1.
            If smICON_COLOR = -1 Then smICON_COLOR = BExImageServices.SAPLoadIconIfNeededReturningIndex(579, "ICON_COLOR")
            Return smICON_COLOR
        End Get
    End Property

    Public Shared ReadOnly Property ICON_DELETE_ALL_ATTRIBUTES() As Integer
        Get
            ' The id is 580.
            If smICON_DELETE_ALL_ATTRIBUTES = -1 Then smICON_DELETE_ALL_ATTRIBUTES = BExImageServices.SAPLoadIconIfNeededReturningIndex(580, "ICON_DELETE_ALL_ATTRIBUTES")
            Return smICON_DELETE_ALL_ATTRIBUTES
        End Get
    End Property

    Public Shared ReadOnly Property ICON_IDOC() As Integer
        Get
            ' The id is 581.
            If smICON_IDOC = -1 Then smICON_IDOC = BExImageServices.SAPLoadIconIfNeededReturningIndex(581, "ICON_IDOC")
            Return smICON_IDOC
        End Get
    End Property

    Public Shared ReadOnly Property ICON_HOST() As Integer
        Get
            ' The host icon takes 582. The four SYM server icons that follow take 583 to 586.
            If smICON_HOST = -1 Then smICON_HOST = BExImageServices.SAPLoadIconIfNeededReturningIndex(582, "ICON_HOST")
            Return smICON_HOST
        End Get
    End Property

    Public Shared ReadOnly Property ICON_SYM_SPOOL_SERVER() As Integer
        Get
            ' Spool server, real server, log server and alternate server each load one id in turn,
            ' 583 to 586. None shares a field with another.
            If smICON_SYM_SPOOL_SERVER = -1 Then smICON_SYM_SPOOL_SERVER = BExImageServices.SAPLoadIconIfNeededReturningIndex(583, "ICON_SYM_SPOOL_SERVER")
            Return smICON_SYM_SPOOL_SERVER
        End Get
    End Property

    Public Shared ReadOnly Property ICON_SYM_REAL_SERVER() As Integer
        Get
            If smICON_SYM_REAL_SERVER = -1 Then smICON_SYM_REAL_SERVER = BExImageServices.SAPLoadIconIfNeededReturningIndex(584, "ICON_SYM_REAL_SERVER")
            Return smICON_SYM_REAL_SERVER
        End Get
    End Property

    Public Shared ReadOnly Property ICON_SYM_LOG_SERVER() As Integer
        Get
            If smICON_SYM_LOG_SERVER = -1 Then smICON_SYM_LOG_SERVER = BExImageServices.SAPLoadIconIfNeededReturningIndex(585, "ICON_SYM_LOG_SERVER")
            Return smICON_SYM_LOG_SERVER
        End Get
    End Property

    Public Shared ReadOnly Property ICON_SYM_ALT_SERVER() As Integer
        Get
            ' The id is 586, the last of the server run.
            If smICON_SYM_ALT_SERVER = -1 Then smICON_SYM_ALT_SERVER = BExImageServices.SAPLoadIconIfNeededReturningIndex(586, "ICON_SYM_ALT_SERVER")
            Return smICON_SYM_ALT_SERVER
        End Get
    End Property

    Public Shared ReadOnly Property ICON_CONNECT() As Integer
        Get
            ' Connect uses 587 and disconnect uses 588. A control that toggles between them will
            ' trigger two loads over time, one for each.
            If smICON_CONNECT = -1 Then smICON_CONNECT = BExImageServices.SAPLoadIconIfNeededReturningIndex(587, "ICON_CONNECT")
            Return smICON_CONNECT
        End Get
    End Property

    Public Shared ReadOnly Property ICON_DISCONNECT() As Integer
        Get
            If smICON_DISCONNECT = -1 Then smICON_DISCONNECT = BExImageServices.SAPLoadIconIfNeededReturningIndex(588, "ICON_DISCONNECT")
            Return smICON_DISCONNECT
        End Get
    End Property

    Public Shared ReadOnly Property ICON_FILTER_UNDO() As Integer
        Get
            ' 589 to 592 are the undo variants for filter, sum, intensify and sort. Each has its
            ' own cache, apart from any non-undo icon.
            If smICON_FILTER_UNDO = -1 Then smICON_FILTER_UNDO = BExImageServices.SAPLoadIconIfNeededReturningIndex(589, "ICON_FILTER_UNDO")
            Return smICON_FILTER_UNDO
        End Get
    End Property

    Public Shared ReadOnly Property ICON_SET_SUM_UNDO() As Integer
        Get
            ' The id is 590.
            If smICON_SET_SUM_UNDO = -1 Then smICON_SET_SUM_UNDO = BExImageServices.SAPLoadIconIfNeededReturningIndex(590, "ICON_SET_SUM_UNDO")
            Return smICON_SET_SUM_UNDO
        End Get
    End Property

    Public Shared ReadOnly Property ICON_INTENSIFY_UNDO() As Integer
        Get
            ' The id is 591.
            If smICON_INTENSIFY_UNDO = -1 Then smICON_INTENSIFY_UNDO = BExImageServices.SAPLoadIconIfNeededReturningIndex(591, "ICON_INTENSIFY_UNDO")
            Return smICON_INTENSIFY_UNDO
        End Get
    End Property

    Public Shared ReadOnly Property ICON_SORT_UNDO() As Integer
        Get
            ' The id is 592, the last of the undo run.
            If smICON_SORT_UNDO = -1 Then smICON_SORT_UNDO = BExImageServices.SAPLoadIconIfNeededReturningIndex(592, "ICON_SORT_UNDO")
            Return smICON_SORT_UNDO
        End Get
    End Property

    Public Shared ReadOnly Property ICON_BW_DATA_MARTS() As Integer
        Get
            ' The id is 593, a BW icon placed apart from the BW run at 542 to 546.
            If smICON_BW_DATA_MARTS = -1 Then smICON_BW_DATA_MARTS = BExImageServices.SAPLoadIconIfNeededReturningIndex(593, "ICON_BW_DATA_MARTS")
            Return smICON_BW_DATA_MARTS
        End Get
    End Property

    Public Shared ReadOnly Property ICON_REMOVE_FROM_SELECTION() As Integer
        Get
            ' The id is 594, the removal counterpart to 508's include icon.
            If smICON_REMOVE_FROM_SELECTION = -1 Then smICON_REMOVE_FROM_SELECTION = BExImageServices.SAPLoadIconIfNeededReturningIndex(594, "ICON_REMOVE_FROM_SELECTION")
            Return smICON_REMOVE_FROM_SELECTION
        End Get
    End Property

    Public Shared ReadOnly Property ICON_BW_CHARACTERISTICS_SAP() As Integer
        Get
            ' Characteristics at 595 and key figures at 596, both ending in SAP, have separate
            ' fields despite the shared suffix.
            If smICON_BW_CHARACTERISTICS_SAP = -1 Then smICON_BW_CHARACTERISTICS_SAP = BExImageServices.SAPLoadIconIfNeededReturningIndex(595, "ICON_BW_CHARACTERISTICS_SAP")
            Return smICON_BW_CHARACTERISTICS_SAP
        End Get
    End Property

    Public Shared ReadOnly Property ICON_BW_KEYFIGURE_SAP() As Integer
        Get
            If smICON_BW_KEYFIGURE_SAP = -1 Then smICON_BW_KEYFIGURE_SAP = BExImageServices.SAPLoadIconIfNeededReturningIndex(596, "ICON_BW_KEYFIGURE_SAP")
            Return smICON_BW_KEYFIGURE_SAP
        End Get
    End Property

    ''' <summary>
    ''' 597 is the highest id passed in this file. A new icon that loads its own image needs an id
    ''' not already passed here, or it would send the loader the same id as another property.
    ''' </summary>
    Public Shared ReadOnly Property ICON_BW_INFO_OBJECT_UNITS_SAP() As Integer
        Get
            ' The id is 597, sent with the name once and then served from the field on every later
            ' get.
            If smICON_BW_INFO_OBJECT_UNITS_SAP = -1 Then smICON_BW_INFO_OBJECT_UNITS_SAP = BExImageServices.SAPLoadIconIfNeededReturningIndex(597, "ICON_BW_INFO_OBJECT_UNITS_SAP")
            Return smICON_BW_INFO_OBJECT_UNITS_SAP
        End Get
    End Property

End Class
