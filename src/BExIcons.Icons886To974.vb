' Supplies one shared, read-only Integer property per icon name, and each returns an index from
' BExImageServices.SAPLoadIconIfNeededReturningIndex that is cached in a shared field named after
' the property with an sm prefix. On a read, the loader is called only while that field still
' holds -1. The call passes a fixed number and the property's own name as text, and the result is
' stored before it is returned, so later reads skip the loader. The numbers rise by one from 886
' to 974 in declaration order, except ICON_PAW_ITEM, which passes no number and forwards
' BExIcons.TLB_WAD_ANYTAG. The properties need no call order among themselves; each one loads on
' its own first read.
Partial Public Class BExIcons

    ''' <summary>
    ''' ICON_SYSTEM_SERVICE_EMPTY passes 886, the lowest number in this block, and each later
    ''' property passes one more than the one before. The tenth property,
    ''' ICON_CLASS_CONNECTION_SPACE, therefore passes 895.
    ''' </summary>
    Public Shared ReadOnly Property ICON_SYSTEM_SERVICE_EMPTY() As Integer
        Get
            ' -1 is the only value treated as not yet loaded. Any other stored value, including 0
            ' or another negative number, counts as loaded and is returned without calling the
            ' loader.
            If smICON_SYSTEM_SERVICE_EMPTY = -1 Then
                ' The result is stored before it is returned, so a second read finds a value other
                ' than -1 and makes no call. If the loader itself returns -1, the field stays at
                ' the marker and the next read calls the loader again.
                smICON_SYSTEM_SERVICE_EMPTY = BExImageServices.SAPLoadIconIfNeededReturningIndex(886, "ICON_SYSTEM_SERVICE_EMPTY")
            End If
            ' The getter returns the field exactly as stored and never checks or adjusts the index
            ' it got from the loader.
            Return smICON_SYSTEM_SERVICE_EMPTY
        End Get
    End Property


    ''' <summary>
    ''' Each property reads and writes only its own field, here smICON_CONSUMPTION_ALTERNATIVE.
    ''' Renaming a property therefore means renaming the field in the check, the assignment and the
    ''' return, and also changing the text passed to the loader.
    ''' </summary>
    Public Shared ReadOnly Property ICON_CONSUMPTION_ALTERNATIVE() As Integer
        Get
            If smICON_CONSUMPTION_ALTERNATIVE = -1 Then
                ' The text argument matches the property name character for character. The number
                ' and the text are handed to the loader together, so a block copied to make a new
                ' property needs both of them changed.
                smICON_CONSUMPTION_ALTERNATIVE = BExImageServices.SAPLoadIconIfNeededReturningIndex(887, "ICON_CONSUMPTION_ALTERNATIVE")
            End If
            Return smICON_CONSUMPTION_ALTERNATIVE
        End Get
    End Property


    Public Shared ReadOnly Property ICON_PROCUREMENT_ALTERNATIVE() As Integer
        Get
            If smICON_PROCUREMENT_ALTERNATIVE = -1 Then
                ' ICON_CONSUMPTION_ALTERNATIVE (887) and ICON_PROCUREMENT_ALTERNATIVE (888) differ
                ' only in their field, number and text. If a copied block kept a neighbour's field
                ' name, the two properties would share one cached index, and whichever was read
                ' first would decide the value for both.
                smICON_PROCUREMENT_ALTERNATIVE = BExImageServices.SAPLoadIconIfNeededReturningIndex(888, "ICON_PROCUREMENT_ALTERNATIVE")
            End If
            Return smICON_PROCUREMENT_ALTERNATIVE
        End Get
    End Property


    Public Shared ReadOnly Property ICON_PROCUREMENT_PROCESS() As Integer
        Get
            If smICON_PROCUREMENT_PROCESS = -1 Then
                smICON_PROCUREMENT_PROCESS = BExImageServices.SAPLoadIconIfNeededReturningIndex(889, "ICON_PROCUREMENT_PROCESS")
            End If
            Return smICON_PROCUREMENT_PROCESS
        End Get
    End Property


    Public Shared ReadOnly Property ICON_WORKFLOW() As Integer
        Get
            If smICON_WORKFLOW = -1 Then
                ' ICON_WORKFLOW passes 890. ICON_WORKFLOW_WEB_ACTIVITY (910) and
                ' ICON_WORKFLOW_ADHOC_ANCHOR (941) have their own fields, so loading one of the
                ' three leaves the others at -1.
                smICON_WORKFLOW = BExImageServices.SAPLoadIconIfNeededReturningIndex(890, "ICON_WORKFLOW")
            End If
            Return smICON_WORKFLOW
        End Get
    End Property


    Public Shared ReadOnly Property ICON_DOCUMENT_MODEL_SPACE() As Integer
        Get
            If smICON_DOCUMENT_MODEL_SPACE = -1 Then
                ' Example of a first read: the field holds -1, so the loader is called with 891
                ' and "ICON_DOCUMENT_MODEL_SPACE". If it returns 12, the field becomes 12 and 12
                ' is returned. The second read sees 12, skips the loader and returns 12.
                smICON_DOCUMENT_MODEL_SPACE = BExImageServices.SAPLoadIconIfNeededReturningIndex(891, "ICON_DOCUMENT_MODEL_SPACE")
            End If
            Return smICON_DOCUMENT_MODEL_SPACE
        End Get
    End Property


    Public Shared ReadOnly Property ICON_RELATION_CLASS() As Integer
        Get
            If smICON_RELATION_CLASS = -1 Then
                smICON_RELATION_CLASS = BExImageServices.SAPLoadIconIfNeededReturningIndex(892, "ICON_RELATION_CLASS")
            End If
            Return smICON_RELATION_CLASS
        End Get
    End Property


    Public Shared ReadOnly Property ICON_IO_ATTRIBUTE() As Integer
        Get
            If smICON_IO_ATTRIBUTE = -1 Then
                smICON_IO_ATTRIBUTE = BExImageServices.SAPLoadIconIfNeededReturningIndex(893, "ICON_IO_ATTRIBUTE")
            End If
            Return smICON_IO_ATTRIBUTE
        End Get
    End Property


    Public Shared ReadOnly Property ICON_VIRTUAL_RELATION_CLASS() As Integer
        Get
            If smICON_VIRTUAL_RELATION_CLASS = -1 Then
                ' 894 sits two above ICON_RELATION_CLASS (892), with ICON_IO_ATTRIBUTE (893)
                ' between them. The numbers follow declaration order, not how the names group.
                smICON_VIRTUAL_RELATION_CLASS = BExImageServices.SAPLoadIconIfNeededReturningIndex(894, "ICON_VIRTUAL_RELATION_CLASS")
            End If
            Return smICON_VIRTUAL_RELATION_CLASS
        End Get
    End Property


    Public Shared ReadOnly Property ICON_CLASS_CONNECTION_SPACE() As Integer
        Get
            If smICON_CLASS_CONNECTION_SPACE = -1 Then
                smICON_CLASS_CONNECTION_SPACE = BExImageServices.SAPLoadIconIfNeededReturningIndex(895, "ICON_CLASS_CONNECTION_SPACE")
            End If
            Return smICON_CLASS_CONNECTION_SPACE
        End Get
    End Property


    Public Shared ReadOnly Property ICON_IO_PREDEFINED_VALUE() As Integer
        Get
            If smICON_IO_PREDEFINED_VALUE = -1 Then
                smICON_IO_PREDEFINED_VALUE = BExImageServices.SAPLoadIconIfNeededReturningIndex(896, "ICON_IO_PREDEFINED_VALUE")
            End If
            Return smICON_IO_PREDEFINED_VALUE
        End Get
    End Property


    Public Shared ReadOnly Property ICON_CONTEXT_CLASS() As Integer
        Get
            If smICON_CONTEXT_CLASS = -1 Then
                smICON_CONTEXT_CLASS = BExImageServices.SAPLoadIconIfNeededReturningIndex(897, "ICON_CONTEXT_CLASS")
            End If
            Return smICON_CONTEXT_CLASS
        End Get
    End Property


    ''' <summary>
    ''' ICON_LOIO_CLASS, ICON_VIRTUAL_LOIO_CLASS, ICON_PHIO_CLASS and ICON_VIRTUAL_PHIO_CLASS pass
    ''' 898 through 901 in that order. Each caches its index separately.
    ''' </summary>
    Public Shared ReadOnly Property ICON_LOIO_CLASS() As Integer
        Get
            If smICON_LOIO_CLASS = -1 Then
                smICON_LOIO_CLASS = BExImageServices.SAPLoadIconIfNeededReturningIndex(898, "ICON_LOIO_CLASS")
            End If
            Return smICON_LOIO_CLASS
        End Get
    End Property


    Public Shared ReadOnly Property ICON_VIRTUAL_LOIO_CLASS() As Integer
        Get
            If smICON_VIRTUAL_LOIO_CLASS = -1 Then
                smICON_VIRTUAL_LOIO_CLASS = BExImageServices.SAPLoadIconIfNeededReturningIndex(899, "ICON_VIRTUAL_LOIO_CLASS")
            End If
            Return smICON_VIRTUAL_LOIO_CLASS
        End Get
    End Property


    Public Shared ReadOnly Property ICON_PHIO_CLASS() As Integer
        Get
            If smICON_PHIO_CLASS = -1 Then
                ' Every number is written as a literal in its own getter and is not derived from
                ' the block's position. Moving this block elsewhere in the file would still pass
                ' 900.
                smICON_PHIO_CLASS = BExImageServices.SAPLoadIconIfNeededReturningIndex(900, "ICON_PHIO_CLASS")
            End If
            Return smICON_PHIO_CLASS
        End Get
    End Property


    Public Shared ReadOnly Property ICON_VIRTUAL_PHIO_CLASS() As Integer
        Get
            If smICON_VIRTUAL_PHIO_CLASS = -1 Then
                smICON_VIRTUAL_PHIO_CLASS = BExImageServices.SAPLoadIconIfNeededReturningIndex(901, "ICON_VIRTUAL_PHIO_CLASS")
            End If
            Return smICON_VIRTUAL_PHIO_CLASS
        End Get
    End Property


    ''' <summary>
    ''' No code in this class part sets a field back to -1. Once a read stores an index, that value
    ''' is returned for as long as the shared fields live.
    ''' </summary>
    Public Shared ReadOnly Property ICON_PARAGRAPH() As Integer
        Get
            If smICON_PARAGRAPH = -1 Then
                smICON_PARAGRAPH = BExImageServices.SAPLoadIconIfNeededReturningIndex(902, "ICON_PARAGRAPH")
            End If
            Return smICON_PARAGRAPH
        End Get
    End Property


    Public Shared ReadOnly Property ICON_MC_CONTENTINDICATOR() As Integer
        Get
            If smICON_MC_CONTENTINDICATOR = -1 Then
                ' ICON_MC_CONTENTINDICATOR (903) and ICON_BSC_CONTENTINDICATOR (904) follow the
                ' same check, load, store and return steps as the other loader-backed properties.
                smICON_MC_CONTENTINDICATOR = BExImageServices.SAPLoadIconIfNeededReturningIndex(903, "ICON_MC_CONTENTINDICATOR")
            End If
            Return smICON_MC_CONTENTINDICATOR
        End Get
    End Property


    Public Shared ReadOnly Property ICON_BSC_CONTENTINDICATOR() As Integer
        Get
            If smICON_BSC_CONTENTINDICATOR = -1 Then
                smICON_BSC_CONTENTINDICATOR = BExImageServices.SAPLoadIconIfNeededReturningIndex(904, "ICON_BSC_CONTENTINDICATOR")
            End If
            Return smICON_BSC_CONTENTINDICATOR
        End Get
    End Property


    ''' <summary>
    ''' The five rating properties, from ICON_RATING_MINUSMINUS to ICON_RATING_POSITIVEPOSITIVE,
    ''' pass 905 through 909, rising in the order they are declared.
    ''' </summary>
    Public Shared ReadOnly Property ICON_RATING_MINUSMINUS() As Integer
        Get
            If smICON_RATING_MINUSMINUS = -1 Then
                ' The loader is reached only when a property is read. If code reads only
                ' ICON_RATING_NEUTRAL, only 907 is requested, and the other four rating fields
                ' keep -1.
                smICON_RATING_MINUSMINUS = BExImageServices.SAPLoadIconIfNeededReturningIndex(905, "ICON_RATING_MINUSMINUS")
            End If
            Return smICON_RATING_MINUSMINUS
        End Get
    End Property


    Public Shared ReadOnly Property ICON_RATING_MINUS() As Integer
        Get
            If smICON_RATING_MINUS = -1 Then
                smICON_RATING_MINUS = BExImageServices.SAPLoadIconIfNeededReturningIndex(906, "ICON_RATING_MINUS")
            End If
            Return smICON_RATING_MINUS
        End Get
    End Property


    Public Shared ReadOnly Property ICON_RATING_NEUTRAL() As Integer
        Get
            If smICON_RATING_NEUTRAL = -1 Then
                smICON_RATING_NEUTRAL = BExImageServices.SAPLoadIconIfNeededReturningIndex(907, "ICON_RATING_NEUTRAL")
            End If
            Return smICON_RATING_NEUTRAL
        End Get
    End Property


    Public Shared ReadOnly Property ICON_RATING_POSITIVE() As Integer
        Get
            If smICON_RATING_POSITIVE = -1 Then
                smICON_RATING_POSITIVE = BExImageServices.SAPLoadIconIfNeededReturningIndex(908, "ICON_RATING_POSITIVE")
            End If
            Return smICON_RATING_POSITIVE
        End Get
    End Property


    Public Shared ReadOnly Property ICON_RATING_POSITIVEPOSITIVE() As Integer
        Get
            If smICON_RATING_POSITIVEPOSITIVE = -1 Then
                smICON_RATING_POSITIVEPOSITIVE = BExImageServices.SAPLoadIconIfNeededReturningIndex(909, "ICON_RATING_POSITIVEPOSITIVE")
            End If
            Return smICON_RATING_POSITIVEPOSITIVE
        End Get
    End Property


    Public Shared ReadOnly Property ICON_WORKFLOW_WEB_ACTIVITY() As Integer
        Get
            If smICON_WORKFLOW_WEB_ACTIVITY = -1 Then
                smICON_WORKFLOW_WEB_ACTIVITY = BExImageServices.SAPLoadIconIfNeededReturningIndex(910, "ICON_WORKFLOW_WEB_ACTIVITY")
            End If
            Return smICON_WORKFLOW_WEB_ACTIVITY
        End Get
    End Property


    ''' <summary>
    ''' ICON_DELIVERY_NO_CONFIRMATION (911) and ICON_DELIVERY_INBOUND (916) are not adjacent,
    ''' because the numbers follow declaration order and the grid and target group entries lie
    ''' between them.
    ''' </summary>
    Public Shared ReadOnly Property ICON_DELIVERY_NO_CONFIRMATION() As Integer
        Get
            If smICON_DELIVERY_NO_CONFIRMATION = -1 Then
                smICON_DELIVERY_NO_CONFIRMATION = BExImageServices.SAPLoadIconIfNeededReturningIndex(911, "ICON_DELIVERY_NO_CONFIRMATION")
            End If
            Return smICON_DELIVERY_NO_CONFIRMATION
        End Get
    End Property


    Public Shared ReadOnly Property ICON_SNAP_TO_GRID() As Integer
        Get
            If smICON_SNAP_TO_GRID = -1 Then
                smICON_SNAP_TO_GRID = BExImageServices.SAPLoadIconIfNeededReturningIndex(912, "ICON_SNAP_TO_GRID")
            End If
            Return smICON_SNAP_TO_GRID
        End Get
    End Property


    Public Shared ReadOnly Property ICON_GRID() As Integer
        Get
            If smICON_GRID = -1 Then
                ' ICON_GRID passes 913, which sits between ICON_SNAP_TO_GRID (912) and
                ' ICON_MAIN_GRID (914). All three are cached independently.
                smICON_GRID = BExImageServices.SAPLoadIconIfNeededReturningIndex(913, "ICON_GRID")
            End If
            Return smICON_GRID
        End Get
    End Property


    Public Shared ReadOnly Property ICON_MAIN_GRID() As Integer
        Get
            If smICON_MAIN_GRID = -1 Then
                smICON_MAIN_GRID = BExImageServices.SAPLoadIconIfNeededReturningIndex(914, "ICON_MAIN_GRID")
            End If
            Return smICON_MAIN_GRID
        End Get
    End Property


    Public Shared ReadOnly Property ICON_TARGET_GROUP() As Integer
        Get
            If smICON_TARGET_GROUP = -1 Then
                smICON_TARGET_GROUP = BExImageServices.SAPLoadIconIfNeededReturningIndex(915, "ICON_TARGET_GROUP")
            End If
            Return smICON_TARGET_GROUP
        End Get
    End Property


    Public Shared ReadOnly Property ICON_DELIVERY_INBOUND() As Integer
        Get
            If smICON_DELIVERY_INBOUND = -1 Then
                smICON_DELIVERY_INBOUND = BExImageServices.SAPLoadIconIfNeededReturningIndex(916, "ICON_DELIVERY_INBOUND")
            End If
            Return smICON_DELIVERY_INBOUND
        End Get
    End Property


    Public Shared ReadOnly Property ICON_PPE_LBAL() As Integer
        Get
            If smICON_PPE_LBAL = -1 Then
                ' ICON_PPE_LBAL (917) and ICON_PPE_ENTOBJ (918) use their names exactly as written
                ' in both the field and the text argument.
                smICON_PPE_LBAL = BExImageServices.SAPLoadIconIfNeededReturningIndex(917, "ICON_PPE_LBAL")
            End If
            Return smICON_PPE_LBAL
        End Get
    End Property


    Public Shared ReadOnly Property ICON_PPE_ENTOBJ() As Integer
        Get
            If smICON_PPE_ENTOBJ = -1 Then
                smICON_PPE_ENTOBJ = BExImageServices.SAPLoadIconIfNeededReturningIndex(918, "ICON_PPE_ENTOBJ")
            End If
            Return smICON_PPE_ENTOBJ
        End Get
    End Property


    Public Shared ReadOnly Property ICON_PAW_TEST() As Integer
        Get
            If smICON_PAW_TEST = -1 Then
                ' ICON_PAW_TEST (919), ICON_PAW_SUBTEST (920) and ICON_PAW_PU (921) all go through
                ' the loader, unlike ICON_PAW_ITEM after them.
                smICON_PAW_TEST = BExImageServices.SAPLoadIconIfNeededReturningIndex(919, "ICON_PAW_TEST")
            End If
            Return smICON_PAW_TEST
        End Get
    End Property


    Public Shared ReadOnly Property ICON_PAW_SUBTEST() As Integer
        Get
            If smICON_PAW_SUBTEST = -1 Then
                smICON_PAW_SUBTEST = BExImageServices.SAPLoadIconIfNeededReturningIndex(920, "ICON_PAW_SUBTEST")
            End If
            Return smICON_PAW_SUBTEST
        End Get
    End Property


    Public Shared ReadOnly Property ICON_PAW_PU() As Integer
        Get
            If smICON_PAW_PU = -1 Then
                smICON_PAW_PU = BExImageServices.SAPLoadIconIfNeededReturningIndex(921, "ICON_PAW_PU")
            End If
            Return smICON_PAW_PU
        End Get
    End Property


    ''' <summary>
    ''' ICON_PAW_ITEM has no field and no -1 check of its own. Each read simply returns whatever
    ''' BExIcons.TLB_WAD_ANYTAG yields, so any caching depends on that member.
    ''' </summary>
    Public Shared ReadOnly Property ICON_PAW_ITEM() As Integer
        Get
            ' No getter in this block passes 922. The numbering picks up at 923 with
            ' ICON_BUSINESS_AREA, so position and number still match for the properties that
            ' follow.
            Return BExIcons.TLB_WAD_ANYTAG
        End Get
    End Property


    Public Shared ReadOnly Property ICON_BUSINESS_AREA() As Integer
        Get
            If smICON_BUSINESS_AREA = -1 Then
                ' ICON_BUSINESS_AREA passes 923. Reading it before or after ICON_PAW_ITEM changes
                ' nothing for either property, since they share no field.
                smICON_BUSINESS_AREA = BExImageServices.SAPLoadIconIfNeededReturningIndex(923, "ICON_BUSINESS_AREA")
            End If
            Return smICON_BUSINESS_AREA
        End Get
    End Property


    Public Shared ReadOnly Property ICON_DATABASE_TABLE() As Integer
        Get
            If smICON_DATABASE_TABLE = -1 Then
                ' ICON_DATABASE_TABLE (924) and ICON_DATABASE_TABLE_INA (925) keep separate
                ' indexes. The same pairing of a name with an _INA variant recurs at 954/955 and
                ' 970/971.
                smICON_DATABASE_TABLE = BExImageServices.SAPLoadIconIfNeededReturningIndex(924, "ICON_DATABASE_TABLE")
            End If
            Return smICON_DATABASE_TABLE
        End Get
    End Property


    Public Shared ReadOnly Property ICON_DATABASE_TABLE_INA() As Integer
        Get
            If smICON_DATABASE_TABLE_INA = -1 Then
                smICON_DATABASE_TABLE_INA = BExImageServices.SAPLoadIconIfNeededReturningIndex(925, "ICON_DATABASE_TABLE_INA")
            End If
            Return smICON_DATABASE_TABLE_INA
        End Get
    End Property


    Public Shared ReadOnly Property ICON_CONNECTION_OBJECT() As Integer
        Get
            If smICON_CONNECTION_OBJECT = -1 Then
                smICON_CONNECTION_OBJECT = BExImageServices.SAPLoadIconIfNeededReturningIndex(926, "ICON_CONNECTION_OBJECT")
            End If
            Return smICON_CONNECTION_OBJECT
        End Get
    End Property


    Public Shared ReadOnly Property ICON_CONTRACT_ACCOUNT() As Integer
        Get
            If smICON_CONTRACT_ACCOUNT = -1 Then
                smICON_CONTRACT_ACCOUNT = BExImageServices.SAPLoadIconIfNeededReturningIndex(927, "ICON_CONTRACT_ACCOUNT")
            End If
            Return smICON_CONTRACT_ACCOUNT
        End Get
    End Property


    Public Shared ReadOnly Property ICON_REGISTER() As Integer
        Get
            If smICON_REGISTER = -1 Then
                ' ICON_REGISTER passes 928 and belongs to the run from 926 to 929 that starts at
                ' ICON_CONNECTION_OBJECT.
                smICON_REGISTER = BExImageServices.SAPLoadIconIfNeededReturningIndex(928, "ICON_REGISTER")
            End If
            Return smICON_REGISTER
        End Get
    End Property


    Public Shared ReadOnly Property ICON_INSTALLATION() As Integer
        Get
            If smICON_INSTALLATION = -1 Then
                smICON_INSTALLATION = BExImageServices.SAPLoadIconIfNeededReturningIndex(929, "ICON_INSTALLATION")
            End If
            Return smICON_INSTALLATION
        End Get
    End Property


    Public Shared ReadOnly Property ICON_BORDER_TOP() As Integer
        Get
            If smICON_BORDER_TOP = -1 Then
                ' The six border properties pass 930 through 935 in the order TOP, RIGHT, OUTSIDE,
                ' LEFT, BOTTOM, INSIDE. Arithmetic on the numbers does not follow the sides of a
                ' box.
                smICON_BORDER_TOP = BExImageServices.SAPLoadIconIfNeededReturningIndex(930, "ICON_BORDER_TOP")
            End If
            Return smICON_BORDER_TOP
        End Get
    End Property


    Public Shared ReadOnly Property ICON_BORDER_RIGHT() As Integer
        Get
            If smICON_BORDER_RIGHT = -1 Then
                smICON_BORDER_RIGHT = BExImageServices.SAPLoadIconIfNeededReturningIndex(931, "ICON_BORDER_RIGHT")
            End If
            Return smICON_BORDER_RIGHT
        End Get
    End Property


    Public Shared ReadOnly Property ICON_BORDER_OUTSIDE() As Integer
        Get
            If smICON_BORDER_OUTSIDE = -1 Then
                smICON_BORDER_OUTSIDE = BExImageServices.SAPLoadIconIfNeededReturningIndex(932, "ICON_BORDER_OUTSIDE")
            End If
            Return smICON_BORDER_OUTSIDE
        End Get
    End Property


    Public Shared ReadOnly Property ICON_BORDER_LEFT() As Integer
        Get
            If smICON_BORDER_LEFT = -1 Then
                smICON_BORDER_LEFT = BExImageServices.SAPLoadIconIfNeededReturningIndex(933, "ICON_BORDER_LEFT")
            End If
            Return smICON_BORDER_LEFT
        End Get
    End Property


    Public Shared ReadOnly Property ICON_BORDER_BOTTOM() As Integer
        Get
            If smICON_BORDER_BOTTOM = -1 Then
                smICON_BORDER_BOTTOM = BExImageServices.SAPLoadIconIfNeededReturningIndex(934, "ICON_BORDER_BOTTOM")
            End If
            Return smICON_BORDER_BOTTOM
        End Get
    End Property


    Public Shared ReadOnly Property ICON_BORDER_INSIDE() As Integer
        Get
            If smICON_BORDER_INSIDE = -1 Then
                ' ICON_BORDER_INSIDE, at 935, is the last of the border run. ICON_DELETE_TEMPLATE
                ' continues the sequence at 936.
                smICON_BORDER_INSIDE = BExImageServices.SAPLoadIconIfNeededReturningIndex(935, "ICON_BORDER_INSIDE")
            End If
            Return smICON_BORDER_INSIDE
        End Get
    End Property


    Public Shared ReadOnly Property ICON_DELETE_TEMPLATE() As Integer
        Get
            If smICON_DELETE_TEMPLATE = -1 Then
                smICON_DELETE_TEMPLATE = BExImageServices.SAPLoadIconIfNeededReturningIndex(936, "ICON_DELETE_TEMPLATE")
            End If
            Return smICON_DELETE_TEMPLATE
        End Get
    End Property


    Public Shared ReadOnly Property ICON_SAVE_AS_TEMPLATE() As Integer
        Get
            If smICON_SAVE_AS_TEMPLATE = -1 Then
                ' ICON_DELETE_TEMPLATE (936) and ICON_SAVE_AS_TEMPLATE (937) are separate loads,
                ' so reading one does not fill the other's field.
                smICON_SAVE_AS_TEMPLATE = BExImageServices.SAPLoadIconIfNeededReturningIndex(937, "ICON_SAVE_AS_TEMPLATE")
            End If
            Return smICON_SAVE_AS_TEMPLATE
        End Get
    End Property


    Public Shared ReadOnly Property ICON_PATIENT_SMARTCARD() As Integer
        Get
            If smICON_PATIENT_SMARTCARD = -1 Then
                smICON_PATIENT_SMARTCARD = BExImageServices.SAPLoadIconIfNeededReturningIndex(938, "ICON_PATIENT_SMARTCARD")
            End If
            Return smICON_PATIENT_SMARTCARD
        End Get
    End Property


    Public Shared ReadOnly Property ICON_INITIAL() As Integer
        Get
            If smICON_INITIAL = -1 Then
                ' ICON_INITIAL passes 939 through the same -1 check; the name has no bearing on
                ' the marker.
                smICON_INITIAL = BExImageServices.SAPLoadIconIfNeededReturningIndex(939, "ICON_INITIAL")
            End If
            Return smICON_INITIAL
        End Get
    End Property


    Public Shared ReadOnly Property ICON_GENERAL_RECIPE() As Integer
        Get
            If smICON_GENERAL_RECIPE = -1 Then
                smICON_GENERAL_RECIPE = BExImageServices.SAPLoadIconIfNeededReturningIndex(940, "ICON_GENERAL_RECIPE")
            End If
            Return smICON_GENERAL_RECIPE
        End Get
    End Property


    Public Shared ReadOnly Property ICON_WORKFLOW_ADHOC_ANCHOR() As Integer
        Get
            If smICON_WORKFLOW_ADHOC_ANCHOR = -1 Then
                smICON_WORKFLOW_ADHOC_ANCHOR = BExImageServices.SAPLoadIconIfNeededReturningIndex(941, "ICON_WORKFLOW_ADHOC_ANCHOR")
            End If
            Return smICON_WORKFLOW_ADHOC_ANCHOR
        End Get
    End Property


    Public Shared ReadOnly Property ICON_PRICE_ANALYSIS() As Integer
        Get
            If smICON_PRICE_ANALYSIS = -1 Then
                ' ICON_PRICE_ANALYSIS (942), ICON_COST_COMPONENTS (943) and
                ' ICON_VAL_QUANTITY_STRUCTURE (944) run consecutively.
                smICON_PRICE_ANALYSIS = BExImageServices.SAPLoadIconIfNeededReturningIndex(942, "ICON_PRICE_ANALYSIS")
            End If
            Return smICON_PRICE_ANALYSIS
        End Get
    End Property


    Public Shared ReadOnly Property ICON_COST_COMPONENTS() As Integer
        Get
            If smICON_COST_COMPONENTS = -1 Then
                smICON_COST_COMPONENTS = BExImageServices.SAPLoadIconIfNeededReturningIndex(943, "ICON_COST_COMPONENTS")
            End If
            Return smICON_COST_COMPONENTS
        End Get
    End Property


    Public Shared ReadOnly Property ICON_VAL_QUANTITY_STRUCTURE() As Integer
        Get
            If smICON_VAL_QUANTITY_STRUCTURE = -1 Then
                smICON_VAL_QUANTITY_STRUCTURE = BExImageServices.SAPLoadIconIfNeededReturningIndex(944, "ICON_VAL_QUANTITY_STRUCTURE")
            End If
            Return smICON_VAL_QUANTITY_STRUCTURE
        End Get
    End Property


    Public Shared ReadOnly Property ICON_REVALUATED_CONS_ALTERNAT() As Integer
        Get
            If smICON_REVALUATED_CONS_ALTERNAT = -1 Then
                ' The property, its field and the text argument all use the shortened spelling
                ' ICON_REVALUATED_CONS_ALTERNAT. Changing any one of the three alone would break
                ' the match between them.
                smICON_REVALUATED_CONS_ALTERNAT = BExImageServices.SAPLoadIconIfNeededReturningIndex(945, "ICON_REVALUATED_CONS_ALTERNAT")
            End If
            Return smICON_REVALUATED_CONS_ALTERNAT
        End Get
    End Property


    Public Shared ReadOnly Property ICON_PACKAGE_QUERY() As Integer
        Get
            If smICON_PACKAGE_QUERY = -1 Then
                ' The four package properties pass 946 through 949 in the order QUERY, DYNAMIC,
                ' STANDARD, APPLICATION.
                smICON_PACKAGE_QUERY = BExImageServices.SAPLoadIconIfNeededReturningIndex(946, "ICON_PACKAGE_QUERY")
            End If
            Return smICON_PACKAGE_QUERY
        End Get
    End Property


    Public Shared ReadOnly Property ICON_PACKAGE_DYNAMIC() As Integer
        Get
            If smICON_PACKAGE_DYNAMIC = -1 Then
                smICON_PACKAGE_DYNAMIC = BExImageServices.SAPLoadIconIfNeededReturningIndex(947, "ICON_PACKAGE_DYNAMIC")
            End If
            Return smICON_PACKAGE_DYNAMIC
        End Get
    End Property


    Public Shared ReadOnly Property ICON_PACKAGE_STANDARD() As Integer
        Get
            If smICON_PACKAGE_STANDARD = -1 Then
                smICON_PACKAGE_STANDARD = BExImageServices.SAPLoadIconIfNeededReturningIndex(948, "ICON_PACKAGE_STANDARD")
            End If
            Return smICON_PACKAGE_STANDARD
        End Get
    End Property


    Public Shared ReadOnly Property ICON_PACKAGE_APPLICATION() As Integer
        Get
            If smICON_PACKAGE_APPLICATION = -1 Then
                smICON_PACKAGE_APPLICATION = BExImageServices.SAPLoadIconIfNeededReturningIndex(949, "ICON_PACKAGE_APPLICATION")
            End If
            Return smICON_PACKAGE_APPLICATION
        End Get
    End Property


    Public Shared ReadOnly Property ICON_LINKED_DOCUMENT() As Integer
        Get
            If smICON_LINKED_DOCUMENT = -1 Then
                smICON_LINKED_DOCUMENT = BExImageServices.SAPLoadIconIfNeededReturningIndex(950, "ICON_LINKED_DOCUMENT")
            End If
            Return smICON_LINKED_DOCUMENT
        End Get
    End Property


    Public Shared ReadOnly Property ICON_CLOSED_LINKED_FOLDER() As Integer
        Get
            If smICON_CLOSED_LINKED_FOLDER = -1 Then
                ' ICON_CLOSED_LINKED_FOLDER (951) and ICON_OPEN_LINKED_FOLDER (952) are adjacent
                ' numbers with their own caches. Switching between them in a display costs one
                ' load each, the first time each is read.
                smICON_CLOSED_LINKED_FOLDER = BExImageServices.SAPLoadIconIfNeededReturningIndex(951, "ICON_CLOSED_LINKED_FOLDER")
            End If
            Return smICON_CLOSED_LINKED_FOLDER
        End Get
    End Property


    Public Shared ReadOnly Property ICON_OPEN_LINKED_FOLDER() As Integer
        Get
            If smICON_OPEN_LINKED_FOLDER = -1 Then
                smICON_OPEN_LINKED_FOLDER = BExImageServices.SAPLoadIconIfNeededReturningIndex(952, "ICON_OPEN_LINKED_FOLDER")
            End If
            Return smICON_OPEN_LINKED_FOLDER
        End Get
    End Property


    Public Shared ReadOnly Property ICON_REPORT_TEMPLATE() As Integer
        Get
            If smICON_REPORT_TEMPLATE = -1 Then
                smICON_REPORT_TEMPLATE = BExImageServices.SAPLoadIconIfNeededReturningIndex(953, "ICON_REPORT_TEMPLATE")
            End If
            Return smICON_REPORT_TEMPLATE
        End Get
    End Property


    Public Shared ReadOnly Property ICON_INFOSET_ACT() As Integer
        Get
            If smICON_INFOSET_ACT = -1 Then
                ' ICON_INFOSET_ACT (954) and ICON_INFOSET_INA (955) differ only in suffix, number
                ' and field.
                smICON_INFOSET_ACT = BExImageServices.SAPLoadIconIfNeededReturningIndex(954, "ICON_INFOSET_ACT")
            End If
            Return smICON_INFOSET_ACT
        End Get
    End Property


    Public Shared ReadOnly Property ICON_INFOSET_INA() As Integer
        Get
            If smICON_INFOSET_INA = -1 Then
                smICON_INFOSET_INA = BExImageServices.SAPLoadIconIfNeededReturningIndex(955, "ICON_INFOSET_INA")
            End If
            Return smICON_INFOSET_INA
        End Get
    End Property


    Public Shared ReadOnly Property ICON_CHARACTERISTICS_FML() As Integer
        Get
            If smICON_CHARACTERISTICS_FML = -1 Then
                smICON_CHARACTERISTICS_FML = BExImageServices.SAPLoadIconIfNeededReturningIndex(956, "ICON_CHARACTERISTICS_FML")
            End If
            Return smICON_CHARACTERISTICS_FML
        End Get
    End Property


    Public Shared ReadOnly Property ICON_CHARACTERISTICS_HIER() As Integer
        Get
            If smICON_CHARACTERISTICS_HIER = -1 Then
                smICON_CHARACTERISTICS_HIER = BExImageServices.SAPLoadIconIfNeededReturningIndex(957, "ICON_CHARACTERISTICS_HIER")
            End If
            Return smICON_CHARACTERISTICS_HIER
        End Get
    End Property


    Public Shared ReadOnly Property ICON_HIERARCHY_RED() As Integer
        Get
            If smICON_HIERARCHY_RED = -1 Then
                ' ICON_HIERARCHY_RED passes 958. The VAR_GREEN and VAR_RED variants that follow
                ' pass 959 and 960.
                smICON_HIERARCHY_RED = BExImageServices.SAPLoadIconIfNeededReturningIndex(958, "ICON_HIERARCHY_RED")
            End If
            Return smICON_HIERARCHY_RED
        End Get
    End Property


    Public Shared ReadOnly Property ICON_HIERARCHY_VAR_GREEN() As Integer
        Get
            If smICON_HIERARCHY_VAR_GREEN = -1 Then
                smICON_HIERARCHY_VAR_GREEN = BExImageServices.SAPLoadIconIfNeededReturningIndex(959, "ICON_HIERARCHY_VAR_GREEN")
            End If
            Return smICON_HIERARCHY_VAR_GREEN
        End Get
    End Property


    Public Shared ReadOnly Property ICON_HIERARCHY_VAR_RED() As Integer
        Get
            If smICON_HIERARCHY_VAR_RED = -1 Then
                smICON_HIERARCHY_VAR_RED = BExImageServices.SAPLoadIconIfNeededReturningIndex(960, "ICON_HIERARCHY_VAR_RED")
            End If
            Return smICON_HIERARCHY_VAR_RED
        End Get
    End Property


    Public Shared ReadOnly Property ICON_KEYFIGURE_FML() As Integer
        Get
            If smICON_KEYFIGURE_FML = -1 Then
                smICON_KEYFIGURE_FML = BExImageServices.SAPLoadIconIfNeededReturningIndex(961, "ICON_KEYFIGURE_FML")
            End If
            Return smICON_KEYFIGURE_FML
        End Get
    End Property


    Public Shared ReadOnly Property ICON_VAR_EQUAL_GREEN() As Integer
        Get
            If smICON_VAR_EQUAL_GREEN = -1 Then
                ' ICON_VAR_EQUAL_GREEN (962) and ICON_VAR_EQUAL_RED (963) are a consecutive pair,
                ' loaded independently.
                smICON_VAR_EQUAL_GREEN = BExImageServices.SAPLoadIconIfNeededReturningIndex(962, "ICON_VAR_EQUAL_GREEN")
            End If
            Return smICON_VAR_EQUAL_GREEN
        End Get
    End Property


    Public Shared ReadOnly Property ICON_VAR_EQUAL_RED() As Integer
        Get
            If smICON_VAR_EQUAL_RED = -1 Then
                smICON_VAR_EQUAL_RED = BExImageServices.SAPLoadIconIfNeededReturningIndex(963, "ICON_VAR_EQUAL_RED")
            End If
            Return smICON_VAR_EQUAL_RED
        End Get
    End Property


    Public Shared ReadOnly Property ICON_VAR_GR_EQUAL_GREEN() As Integer
        Get
            If smICON_VAR_GR_EQUAL_GREEN = -1 Then
                smICON_VAR_GR_EQUAL_GREEN = BExImageServices.SAPLoadIconIfNeededReturningIndex(964, "ICON_VAR_GR_EQUAL_GREEN")
            End If
            Return smICON_VAR_GR_EQUAL_GREEN
        End Get
    End Property


    Public Shared ReadOnly Property ICON_VAR_GREATER_GREEN() As Integer
        Get
            If smICON_VAR_GREATER_GREEN = -1 Then
                ' The comparison run passes 964 for GR_EQUAL_GREEN, 965 for GREATER_GREEN, 966 for
                ' LESS_EQUAL_GREEN and 967 for LESS_GREEN.
                smICON_VAR_GREATER_GREEN = BExImageServices.SAPLoadIconIfNeededReturningIndex(965, "ICON_VAR_GREATER_GREEN")
            End If
            Return smICON_VAR_GREATER_GREEN
        End Get
    End Property


    Public Shared ReadOnly Property ICON_VAR_LESS_EQUAL_GREEN() As Integer
        Get
            If smICON_VAR_LESS_EQUAL_GREEN = -1 Then
                smICON_VAR_LESS_EQUAL_GREEN = BExImageServices.SAPLoadIconIfNeededReturningIndex(966, "ICON_VAR_LESS_EQUAL_GREEN")
            End If
            Return smICON_VAR_LESS_EQUAL_GREEN
        End Get
    End Property


    Public Shared ReadOnly Property ICON_VAR_LESS_GREEN() As Integer
        Get
            If smICON_VAR_LESS_GREEN = -1 Then
                smICON_VAR_LESS_GREEN = BExImageServices.SAPLoadIconIfNeededReturningIndex(967, "ICON_VAR_LESS_GREEN")
            End If
            Return smICON_VAR_LESS_GREEN
        End Get
    End Property


    Public Shared ReadOnly Property ICON_VAR_INT_INCLUDE_GREEN() As Integer
        Get
            If smICON_VAR_INT_INCLUDE_GREEN = -1 Then
                ' ICON_VAR_INT_INCLUDE_GREEN (968) and ICON_VAR_INT_INCLUDE_RED (969) close the
                ' VAR run before the data provider entries.
                smICON_VAR_INT_INCLUDE_GREEN = BExImageServices.SAPLoadIconIfNeededReturningIndex(968, "ICON_VAR_INT_INCLUDE_GREEN")
            End If
            Return smICON_VAR_INT_INCLUDE_GREEN
        End Get
    End Property


    Public Shared ReadOnly Property ICON_VAR_INT_INCLUDE_RED() As Integer
        Get
            If smICON_VAR_INT_INCLUDE_RED = -1 Then
                smICON_VAR_INT_INCLUDE_RED = BExImageServices.SAPLoadIconIfNeededReturningIndex(969, "ICON_VAR_INT_INCLUDE_RED")
            End If
            Return smICON_VAR_INT_INCLUDE_RED
        End Get
    End Property


    Public Shared ReadOnly Property ICON_MULTI_DATA_PROVIDER() As Integer
        Get
            If smICON_MULTI_DATA_PROVIDER = -1 Then
                smICON_MULTI_DATA_PROVIDER = BExImageServices.SAPLoadIconIfNeededReturningIndex(970, "ICON_MULTI_DATA_PROVIDER")
            End If
            Return smICON_MULTI_DATA_PROVIDER
        End Get
    End Property


    Public Shared ReadOnly Property ICON_MULTI_DATA_PROVIDER_INA() As Integer
        Get
            If smICON_MULTI_DATA_PROVIDER_INA = -1 Then
                ' ICON_MULTI_DATA_PROVIDER_INA passes 971, one above ICON_MULTI_DATA_PROVIDER at
                ' 970.
                smICON_MULTI_DATA_PROVIDER_INA = BExImageServices.SAPLoadIconIfNeededReturningIndex(971, "ICON_MULTI_DATA_PROVIDER_INA")
            End If
            Return smICON_MULTI_DATA_PROVIDER_INA
        End Get
    End Property


    Public Shared ReadOnly Property ICON_BW_SOURCE_SYS_DB() As Integer
        Get
            If smICON_BW_SOURCE_SYS_DB = -1 Then
                smICON_BW_SOURCE_SYS_DB = BExImageServices.SAPLoadIconIfNeededReturningIndex(972, "ICON_BW_SOURCE_SYS_DB")
            End If
            Return smICON_BW_SOURCE_SYS_DB
        End Get
    End Property


    Public Shared ReadOnly Property ICON_BW_SOURCE_SYS_WEB() As Integer
        Get
            If smICON_BW_SOURCE_SYS_WEB = -1 Then
                ' ICON_BW_SOURCE_SYS_WEB passes 973, after ICON_BW_SOURCE_SYS_DB at 972.
                smICON_BW_SOURCE_SYS_WEB = BExImageServices.SAPLoadIconIfNeededReturningIndex(973, "ICON_BW_SOURCE_SYS_WEB")
            End If
            Return smICON_BW_SOURCE_SYS_WEB
        End Get
    End Property


    Public Shared ReadOnly Property ICON_BW_DATASOURCE() As Integer
        Get
            If smICON_BW_DATASOURCE = -1 Then
                ' ICON_BW_DATASOURCE passes 974, the highest number in this class part.
                smICON_BW_DATASOURCE = BExImageServices.SAPLoadIconIfNeededReturningIndex(974, "ICON_BW_DATASOURCE")
            End If
            ' As with every loader-backed property here, the value returned is the cached index,
            ' or -1 if the loader produced -1.
            Return smICON_BW_DATASOURCE
        End Get
    End Property

End Class
