' Exposes one shared read-only Integer property per icon. Each property returns an index obtained
' lazily from BExImageServices.SAPLoadIconIfNeededReturningIndex. A getter tests its own
' sm-prefixed shared field of BExIcons for -1, and only in that case calls the loader with a
' literal number and a name string, stores the result in that field, and returns the field. Later
' reads return the stored value without calling the loader. The numbers passed rise by one per
' property from 791 to 885 in declaration order, except that ICON_TEXT_FIELD and ICON_SIMPLE_FIELD
' make no call and return other BExIcons members instead.
Imports System.Windows.Forms

Partial Public Class BExIcons

#Region "Statics"

    ''' <summary>
    ''' Every getter in this file except ICON_TEXT_FIELD and ICON_SIMPLE_FIELD follows this pattern.
    ''' Its backing field holding -1 means the icon is not yet resolved. Worked example: on the
    ''' first read smICON_ALV_VARIANTS is -1, so the loader is called with 791 and
    ''' "ICON_ALV_VARIANTS". If it returns 12, the field becomes 12, and every later read returns 12
    ''' without reaching the loader again.
    ''' </summary>
    Public Shared ReadOnly Property ICON_ALV_VARIANTS() As Integer
        Get
            ' -1 is the only value treated as unresolved, so any other result, including 0, is
            ' kept for good. If the loader itself returns -1, that value is stored but still
            ' passes this test, so the next read calls the loader again instead of reusing it.
            If (BExIcons.smICON_ALV_VARIANTS = -1) Then
                ' The number and the name string go to the loader together in a single call. In
                ' each getter the string repeats the property name exactly. The number is a
                ' literal, so moving a property within the file does not change the number it
                ' passes; only editing the literal does.
                BExIcons.smICON_ALV_VARIANTS = BExImageServices.SAPLoadIconIfNeededReturningIndex(791, "ICON_ALV_VARIANTS")
            End If
            ' The getter returns the field, not the call result, so the first read and all later
            ' reads leave through the same line. Whatever the loader produced on the resolving
            ' call is what every caller sees afterwards.
            Return BExIcons.smICON_ALV_VARIANTS
        End Get
    End Property

    ''' <summary>
    ''' Same lazy pattern with 792. Only the first read of a property can do loading work inside
    ''' BExImageServices; after that a read costs one field comparison and one field read.
    ''' </summary>
    Public Shared ReadOnly Property ICON_TE_FLAT_RATE() As Integer
        Get
            If (BExIcons.smICON_TE_FLAT_RATE = -1) Then
                ' Assigning to the shared field is what makes the result persist across calls and
                ' across every caller of BExIcons. A local variable here would trigger a loader
                ' call on each read.
                BExIcons.smICON_TE_FLAT_RATE = BExImageServices.SAPLoadIconIfNeededReturningIndex(792, "ICON_TE_FLAT_RATE")
            End If
            Return BExIcons.smICON_TE_FLAT_RATE
        End Get
    End Property

    Public Shared ReadOnly Property ICON_BIW_SOURCE_SYS_OWN() As Integer
        Get
            If (BExIcons.smICON_BIW_SOURCE_SYS_OWN = -1) Then
                BExIcons.smICON_BIW_SOURCE_SYS_OWN = BExImageServices.SAPLoadIconIfNeededReturningIndex(793, "ICON_BIW_SOURCE_SYS_OWN")
            End If
            Return BExIcons.smICON_BIW_SOURCE_SYS_OWN
        End Get
    End Property

    ''' <summary>
    ''' ICON_WORKFLOW_JOIN (794) and ICON_WORKFLOW_PROCESS (795) each own a separate field and
    ''' number. Reading one never resolves the other, because each icon is loaded only when its own
    ''' property is first read.
    ''' </summary>
    Public Shared ReadOnly Property ICON_WORKFLOW_JOIN() As Integer
        Get
            If (BExIcons.smICON_WORKFLOW_JOIN = -1) Then
                BExIcons.smICON_WORKFLOW_JOIN = BExImageServices.SAPLoadIconIfNeededReturningIndex(794, "ICON_WORKFLOW_JOIN")
            End If
            Return BExIcons.smICON_WORKFLOW_JOIN
        End Get
    End Property

    Public Shared ReadOnly Property ICON_WORKFLOW_PROCESS() As Integer
        Get
            If (BExIcons.smICON_WORKFLOW_PROCESS = -1) Then
                BExIcons.smICON_WORKFLOW_PROCESS = BExImageServices.SAPLoadIconIfNeededReturningIndex(795, "ICON_WORKFLOW_PROCESS")
            End If
            Return BExIcons.smICON_WORKFLOW_PROCESS
        End Get
    End Property

    ''' <summary>
    ''' Reading a property is the only trigger for loading in this file. If nothing ever reads
    ''' ICON_BACKGROUND_JOB, this file never passes 796 to the loader.
    ''' </summary>
    Public Shared ReadOnly Property ICON_BACKGROUND_JOB() As Integer
        Get
            If (BExIcons.smICON_BACKGROUND_JOB = -1) Then
                BExIcons.smICON_BACKGROUND_JOB = BExImageServices.SAPLoadIconIfNeededReturningIndex(796, "ICON_BACKGROUND_JOB")
            End If
            Return BExIcons.smICON_BACKGROUND_JOB
        End Get
    End Property

    Public Shared ReadOnly Property ICON_JOB_DETAIL() As Integer
        Get
            If (BExIcons.smICON_JOB_DETAIL = -1) Then
                BExIcons.smICON_JOB_DETAIL = BExImageServices.SAPLoadIconIfNeededReturningIndex(797, "ICON_JOB_DETAIL")
            End If
            Return BExIcons.smICON_JOB_DETAIL
        End Get
    End Property

    Public Shared ReadOnly Property ICON_SYSTEMTYPE() As Integer
        Get
            If (BExIcons.smICON_SYSTEMTYPE = -1) Then
                BExIcons.smICON_SYSTEMTYPE = BExImageServices.SAPLoadIconIfNeededReturningIndex(798, "ICON_SYSTEMTYPE")
            End If
            Return BExIcons.smICON_SYSTEMTYPE
        End Get
    End Property

    Public Shared ReadOnly Property ICON_COMPOSITE_ACTIVITYGROUP() As Integer
        Get
            If (BExIcons.smICON_COMPOSITE_ACTIVITYGROUP = -1) Then
                BExIcons.smICON_COMPOSITE_ACTIVITYGROUP = BExImageServices.SAPLoadIconIfNeededReturningIndex(799, "ICON_COMPOSITE_ACTIVITYGROUP")
            End If
            Return BExIcons.smICON_COMPOSITE_ACTIVITYGROUP
        End Get
    End Property

    ''' <summary>
    ''' ICON_TREND_DOWN through ICON_TREND_UP take the consecutive numbers 800 to 804. Each still
    ''' resolves separately, so using all five costs five first reads and up to five loader calls.
    ''' </summary>
    Public Shared ReadOnly Property ICON_TREND_DOWN() As Integer
        Get
            If (BExIcons.smICON_TREND_DOWN = -1) Then
                BExIcons.smICON_TREND_DOWN = BExImageServices.SAPLoadIconIfNeededReturningIndex(800, "ICON_TREND_DOWN")
            End If
            Return BExIcons.smICON_TREND_DOWN
        End Get
    End Property

    Public Shared ReadOnly Property ICON_TREND_DECREASING() As Integer
        Get
            If (BExIcons.smICON_TREND_DECREASING = -1) Then
                BExIcons.smICON_TREND_DECREASING = BExImageServices.SAPLoadIconIfNeededReturningIndex(801, "ICON_TREND_DECREASING")
            End If
            Return BExIcons.smICON_TREND_DECREASING
        End Get
    End Property

    Public Shared ReadOnly Property ICON_TREND_UNCHANGED() As Integer
        Get
            If (BExIcons.smICON_TREND_UNCHANGED = -1) Then
                BExIcons.smICON_TREND_UNCHANGED = BExImageServices.SAPLoadIconIfNeededReturningIndex(802, "ICON_TREND_UNCHANGED")
            End If
            Return BExIcons.smICON_TREND_UNCHANGED
        End Get
    End Property

    Public Shared ReadOnly Property ICON_TREND_RISING() As Integer
        Get
            If (BExIcons.smICON_TREND_RISING = -1) Then
                BExIcons.smICON_TREND_RISING = BExImageServices.SAPLoadIconIfNeededReturningIndex(803, "ICON_TREND_RISING")
            End If
            Return BExIcons.smICON_TREND_RISING
        End Get
    End Property

    Public Shared ReadOnly Property ICON_TREND_UP() As Integer
        Get
            If (BExIcons.smICON_TREND_UP = -1) Then
                BExIcons.smICON_TREND_UP = BExImageServices.SAPLoadIconIfNeededReturningIndex(804, "ICON_TREND_UP")
            End If
            Return BExIcons.smICON_TREND_UP
        End Get
    End Property

    ''' <summary>
    ''' ICON_STATUS_ALERT, ICON_STATUS_OK and ICON_STATUS_BEST use 805 to 807, and ICON_NO_STATUS
    ''' uses 808. ICON_STATUS_CRITICAL appears much later with 883, because numbers follow
    ''' declaration position rather than the shared name prefix.
    ''' </summary>
    Public Shared ReadOnly Property ICON_STATUS_ALERT() As Integer
        Get
            If (BExIcons.smICON_STATUS_ALERT = -1) Then
                BExIcons.smICON_STATUS_ALERT = BExImageServices.SAPLoadIconIfNeededReturningIndex(805, "ICON_STATUS_ALERT")
            End If
            Return BExIcons.smICON_STATUS_ALERT
        End Get
    End Property

    Public Shared ReadOnly Property ICON_STATUS_OK() As Integer
        Get
            If (BExIcons.smICON_STATUS_OK = -1) Then
                BExIcons.smICON_STATUS_OK = BExImageServices.SAPLoadIconIfNeededReturningIndex(806, "ICON_STATUS_OK")
            End If
            Return BExIcons.smICON_STATUS_OK
        End Get
    End Property

    Public Shared ReadOnly Property ICON_STATUS_BEST() As Integer
        Get
            If (BExIcons.smICON_STATUS_BEST = -1) Then
                BExIcons.smICON_STATUS_BEST = BExImageServices.SAPLoadIconIfNeededReturningIndex(807, "ICON_STATUS_BEST")
            End If
            Return BExIcons.smICON_STATUS_BEST
        End Get
    End Property

    Public Shared ReadOnly Property ICON_NO_STATUS() As Integer
        Get
            If (BExIcons.smICON_NO_STATUS = -1) Then
                BExIcons.smICON_NO_STATUS = BExImageServices.SAPLoadIconIfNeededReturningIndex(808, "ICON_NO_STATUS")
            End If
            Return BExIcons.smICON_NO_STATUS
        End Get
    End Property

    ''' <summary>
    ''' The eleven ICON_DRAW_ properties, from ICON_DRAW_SELECT to ICON_DRAW_RADIAL, take 809
    ''' through 819, one number each with no gaps.
    ''' </summary>
    Public Shared ReadOnly Property ICON_DRAW_SELECT() As Integer
        Get
            If (BExIcons.smICON_DRAW_SELECT = -1) Then
                BExIcons.smICON_DRAW_SELECT = BExImageServices.SAPLoadIconIfNeededReturningIndex(809, "ICON_DRAW_SELECT")
            End If
            Return BExIcons.smICON_DRAW_SELECT
        End Get
    End Property

    Public Shared ReadOnly Property ICON_DRAW_FREEHAND() As Integer
        Get
            If (BExIcons.smICON_DRAW_FREEHAND = -1) Then
                BExIcons.smICON_DRAW_FREEHAND = BExImageServices.SAPLoadIconIfNeededReturningIndex(810, "ICON_DRAW_FREEHAND")
            End If
            Return BExIcons.smICON_DRAW_FREEHAND
        End Get
    End Property

    Public Shared ReadOnly Property ICON_DRAW_ARROW() As Integer
        Get
            If (BExIcons.smICON_DRAW_ARROW = -1) Then
                BExIcons.smICON_DRAW_ARROW = BExImageServices.SAPLoadIconIfNeededReturningIndex(811, "ICON_DRAW_ARROW")
            End If
            Return BExIcons.smICON_DRAW_ARROW
        End Get
    End Property

    Public Shared ReadOnly Property ICON_DRAW_LINE() As Integer
        Get
            If (BExIcons.smICON_DRAW_LINE = -1) Then
                BExIcons.smICON_DRAW_LINE = BExImageServices.SAPLoadIconIfNeededReturningIndex(812, "ICON_DRAW_LINE")
            End If
            Return BExIcons.smICON_DRAW_LINE
        End Get
    End Property

    Public Shared ReadOnly Property ICON_DRAW_POLYLINE() As Integer
        Get
            If (BExIcons.smICON_DRAW_POLYLINE = -1) Then
                BExIcons.smICON_DRAW_POLYLINE = BExImageServices.SAPLoadIconIfNeededReturningIndex(813, "ICON_DRAW_POLYLINE")
            End If
            Return BExIcons.smICON_DRAW_POLYLINE
        End Get
    End Property

    Public Shared ReadOnly Property ICON_DRAW_ELLIPSE() As Integer
        Get
            If (BExIcons.smICON_DRAW_ELLIPSE = -1) Then
                BExIcons.smICON_DRAW_ELLIPSE = BExImageServices.SAPLoadIconIfNeededReturningIndex(814, "ICON_DRAW_ELLIPSE")
            End If
            Return BExIcons.smICON_DRAW_ELLIPSE
        End Get
    End Property

    Public Shared ReadOnly Property ICON_DRAW_POLYGON() As Integer
        Get
            If (BExIcons.smICON_DRAW_POLYGON = -1) Then
                BExIcons.smICON_DRAW_POLYGON = BExImageServices.SAPLoadIconIfNeededReturningIndex(815, "ICON_DRAW_POLYGON")
            End If
            Return BExIcons.smICON_DRAW_POLYGON
        End Get
    End Property

    Public Shared ReadOnly Property ICON_DRAW_RECTANGLE() As Integer
        Get
            If (BExIcons.smICON_DRAW_RECTANGLE = -1) Then
                BExIcons.smICON_DRAW_RECTANGLE = BExImageServices.SAPLoadIconIfNeededReturningIndex(816, "ICON_DRAW_RECTANGLE")
            End If
            Return BExIcons.smICON_DRAW_RECTANGLE
        End Get
    End Property

    Public Shared ReadOnly Property ICON_DRAW_ANGULAR() As Integer
        Get
            If (BExIcons.smICON_DRAW_ANGULAR = -1) Then
                BExIcons.smICON_DRAW_ANGULAR = BExImageServices.SAPLoadIconIfNeededReturningIndex(817, "ICON_DRAW_ANGULAR")
            End If
            Return BExIcons.smICON_DRAW_ANGULAR
        End Get
    End Property

    Public Shared ReadOnly Property ICON_DRAW_LINEAR() As Integer
        Get
            If (BExIcons.smICON_DRAW_LINEAR = -1) Then
                BExIcons.smICON_DRAW_LINEAR = BExImageServices.SAPLoadIconIfNeededReturningIndex(818, "ICON_DRAW_LINEAR")
            End If
            Return BExIcons.smICON_DRAW_LINEAR
        End Get
    End Property

    Public Shared ReadOnly Property ICON_DRAW_RADIAL() As Integer
        Get
            If (BExIcons.smICON_DRAW_RADIAL = -1) Then
                BExIcons.smICON_DRAW_RADIAL = BExImageServices.SAPLoadIconIfNeededReturningIndex(819, "ICON_DRAW_RADIAL")
            End If
            Return BExIcons.smICON_DRAW_RADIAL
        End Get
    End Property

    ''' <summary>
    ''' ICON_BW_EXCEPTION_MONITOR (820) and ICON_EXCEPTION (823) are distinct entries with distinct
    ''' fields. Resolving either one leaves the other at -1 until it is read itself.
    ''' </summary>
    Public Shared ReadOnly Property ICON_BW_EXCEPTION_MONITOR() As Integer
        Get
            If (BExIcons.smICON_BW_EXCEPTION_MONITOR = -1) Then
                BExIcons.smICON_BW_EXCEPTION_MONITOR = BExImageServices.SAPLoadIconIfNeededReturningIndex(820, "ICON_BW_EXCEPTION_MONITOR")
            End If
            Return BExIcons.smICON_BW_EXCEPTION_MONITOR
        End Get
    End Property

    Public Shared ReadOnly Property ICON_BOOKMARK() As Integer
        Get
            If (BExIcons.smICON_BOOKMARK = -1) Then
                BExIcons.smICON_BOOKMARK = BExImageServices.SAPLoadIconIfNeededReturningIndex(821, "ICON_BOOKMARK")
            End If
            Return BExIcons.smICON_BOOKMARK
        End Get
    End Property

    Public Shared ReadOnly Property ICON_TRANSFER_STRUCTURE_INA() As Integer
        Get
            If (BExIcons.smICON_TRANSFER_STRUCTURE_INA = -1) Then
                BExIcons.smICON_TRANSFER_STRUCTURE_INA = BExImageServices.SAPLoadIconIfNeededReturningIndex(822, "ICON_TRANSFER_STRUCTURE_INA")
            End If
            Return BExIcons.smICON_TRANSFER_STRUCTURE_INA
        End Get
    End Property

    Public Shared ReadOnly Property ICON_EXCEPTION() As Integer
        Get
            If (BExIcons.smICON_EXCEPTION = -1) Then
                BExIcons.smICON_EXCEPTION = BExImageServices.SAPLoadIconIfNeededReturningIndex(823, "ICON_EXCEPTION")
            End If
            Return BExIcons.smICON_EXCEPTION
        End Get
    End Property

    ''' <summary>
    ''' 824 is the last number before the ICON_PPE_ run begins. The only thing linking a property to
    ''' its number is the literal in its own call.
    ''' </summary>
    Public Shared ReadOnly Property ICON_RANKING() As Integer
        Get
            If (BExIcons.smICON_RANKING = -1) Then
                BExIcons.smICON_RANKING = BExImageServices.SAPLoadIconIfNeededReturningIndex(824, "ICON_RANKING")
            End If
            Return BExIcons.smICON_RANKING
        End Get
    End Property

    ''' <summary>
    ''' The ICON_PPE_ properties from here through ICON_PPE_BPNODE take the eighteen consecutive
    ''' numbers 825 to 842. Their name strings reach the loader exactly as written, so editing a
    ''' string changes what the loader receives even when the property name stays the same.
    ''' </summary>
    Public Shared ReadOnly Property ICON_PPE_BHNODE() As Integer
        Get
            If (BExIcons.smICON_PPE_BHNODE = -1) Then
                BExIcons.smICON_PPE_BHNODE = BExImageServices.SAPLoadIconIfNeededReturningIndex(825, "ICON_PPE_BHNODE")
            End If
            Return BExIcons.smICON_PPE_BHNODE
        End Get
    End Property

    Public Shared ReadOnly Property ICON_PPE_AENODE() As Integer
        Get
            If (BExIcons.smICON_PPE_AENODE = -1) Then
                BExIcons.smICON_PPE_AENODE = BExImageServices.SAPLoadIconIfNeededReturningIndex(826, "ICON_PPE_AENODE")
            End If
            Return BExIcons.smICON_PPE_AENODE
        End Get
    End Property

    Public Shared ReadOnly Property ICON_PPE_ANODE() As Integer
        Get
            If (BExIcons.smICON_PPE_ANODE = -1) Then
                BExIcons.smICON_PPE_ANODE = BExImageServices.SAPLoadIconIfNeededReturningIndex(827, "ICON_PPE_ANODE")
            End If
            Return BExIcons.smICON_PPE_ANODE
        End Get
    End Property

    Public Shared ReadOnly Property ICON_PPE_CVNODE() As Integer
        Get
            If (BExIcons.smICON_PPE_CVNODE = -1) Then
                BExIcons.smICON_PPE_CVNODE = BExImageServices.SAPLoadIconIfNeededReturningIndex(828, "ICON_PPE_CVNODE")
            End If
            Return BExIcons.smICON_PPE_CVNODE
        End Get
    End Property

    Public Shared ReadOnly Property ICON_PPE_SNODE() As Integer
        Get
            If (BExIcons.smICON_PPE_SNODE = -1) Then
                BExIcons.smICON_PPE_SNODE = BExImageServices.SAPLoadIconIfNeededReturningIndex(829, "ICON_PPE_SNODE")
            End If
            Return BExIcons.smICON_PPE_SNODE
        End Get
    End Property

    Public Shared ReadOnly Property ICON_PPE_ENODE() As Integer
        Get
            If (BExIcons.smICON_PPE_ENODE = -1) Then
                BExIcons.smICON_PPE_ENODE = BExImageServices.SAPLoadIconIfNeededReturningIndex(830, "ICON_PPE_ENODE")
            End If
            Return BExIcons.smICON_PPE_ENODE
        End Get
    End Property

    Public Shared ReadOnly Property ICON_PPE_APNODE() As Integer
        Get
            If (BExIcons.smICON_PPE_APNODE = -1) Then
                BExIcons.smICON_PPE_APNODE = BExImageServices.SAPLoadIconIfNeededReturningIndex(831, "ICON_PPE_APNODE")
            End If
            Return BExIcons.smICON_PPE_APNODE
        End Get
    End Property

    Public Shared ReadOnly Property ICON_PPE_VNODE() As Integer
        Get
            If (BExIcons.smICON_PPE_VNODE = -1) Then
                BExIcons.smICON_PPE_VNODE = BExImageServices.SAPLoadIconIfNeededReturningIndex(832, "ICON_PPE_VNODE")
            End If
            Return BExIcons.smICON_PPE_VNODE
        End Get
    End Property

    Public Shared ReadOnly Property ICON_PPE_MODNODE() As Integer
        Get
            If (BExIcons.smICON_PPE_MODNODE = -1) Then
                BExIcons.smICON_PPE_MODNODE = BExImageServices.SAPLoadIconIfNeededReturningIndex(833, "ICON_PPE_MODNODE")
            End If
            Return BExIcons.smICON_PPE_MODNODE
        End Get
    End Property

    Public Shared ReadOnly Property ICON_PPE_AANODE() As Integer
        Get
            If (BExIcons.smICON_PPE_AANODE = -1) Then
                BExIcons.smICON_PPE_AANODE = BExImageServices.SAPLoadIconIfNeededReturningIndex(834, "ICON_PPE_AANODE")
            End If
            Return BExIcons.smICON_PPE_AANODE
        End Get
    End Property

    Public Shared ReadOnly Property ICON_PPE_AAEXPNODE() As Integer
        Get
            If (BExIcons.smICON_PPE_AAEXPNODE = -1) Then
                BExIcons.smICON_PPE_AAEXPNODE = BExImageServices.SAPLoadIconIfNeededReturningIndex(835, "ICON_PPE_AAEXPNODE")
            End If
            Return BExIcons.smICON_PPE_AAEXPNODE
        End Get
    End Property

    Public Shared ReadOnly Property ICON_PPE_OPNODE() As Integer
        Get
            If (BExIcons.smICON_PPE_OPNODE = -1) Then
                BExIcons.smICON_PPE_OPNODE = BExImageServices.SAPLoadIconIfNeededReturningIndex(836, "ICON_PPE_OPNODE")
            End If
            Return BExIcons.smICON_PPE_OPNODE
        End Get
    End Property

    Public Shared ReadOnly Property ICON_PPE_ACTNODE() As Integer
        Get
            If (BExIcons.smICON_PPE_ACTNODE = -1) Then
                BExIcons.smICON_PPE_ACTNODE = BExImageServices.SAPLoadIconIfNeededReturningIndex(837, "ICON_PPE_ACTNODE")
            End If
            Return BExIcons.smICON_PPE_ACTNODE
        End Get
    End Property

    Public Shared ReadOnly Property ICON_PPE_VACTNODE() As Integer
        Get
            If (BExIcons.smICON_PPE_VACTNODE = -1) Then
                BExIcons.smICON_PPE_VACTNODE = BExImageServices.SAPLoadIconIfNeededReturningIndex(838, "ICON_PPE_VACTNODE")
            End If
            Return BExIcons.smICON_PPE_VACTNODE
        End Get
    End Property

    Public Shared ReadOnly Property ICON_PPE_VANODE() As Integer
        Get
            If (BExIcons.smICON_PPE_VANODE = -1) Then
                BExIcons.smICON_PPE_VANODE = BExImageServices.SAPLoadIconIfNeededReturningIndex(839, "ICON_PPE_VANODE")
            End If
            Return BExIcons.smICON_PPE_VANODE
        End Get
    End Property

    Public Shared ReadOnly Property ICON_PPE_LSEG() As Integer
        Get
            If (BExIcons.smICON_PPE_LSEG = -1) Then
                BExIcons.smICON_PPE_LSEG = BExImageServices.SAPLoadIconIfNeededReturningIndex(840, "ICON_PPE_LSEG")
            End If
            Return BExIcons.smICON_PPE_LSEG
        End Get
    End Property

    Public Shared ReadOnly Property ICON_PPE_PLINE() As Integer
        Get
            If (BExIcons.smICON_PPE_PLINE = -1) Then
                BExIcons.smICON_PPE_PLINE = BExImageServices.SAPLoadIconIfNeededReturningIndex(841, "ICON_PPE_PLINE")
            End If
            Return BExIcons.smICON_PPE_PLINE
        End Get
    End Property

    Public Shared ReadOnly Property ICON_PPE_BPNODE() As Integer
        Get
            If (BExIcons.smICON_PPE_BPNODE = -1) Then
                BExIcons.smICON_PPE_BPNODE = BExImageServices.SAPLoadIconIfNeededReturningIndex(842, "ICON_PPE_BPNODE")
            End If
            Return BExIcons.smICON_PPE_BPNODE
        End Get
    End Property

    ''' <summary>
    ''' The ten ICON_GIS_ properties, from ICON_GIS_BAR to ICON_GIS_SYMBOL, take 843 through 852 in
    ''' declaration order.
    ''' </summary>
    Public Shared ReadOnly Property ICON_GIS_BAR() As Integer
        Get
            If (BExIcons.smICON_GIS_BAR = -1) Then
                BExIcons.smICON_GIS_BAR = BExImageServices.SAPLoadIconIfNeededReturningIndex(843, "ICON_GIS_BAR")
            End If
            Return BExIcons.smICON_GIS_BAR
        End Get
    End Property

    Public Shared ReadOnly Property ICON_GIS_COLOR_SHADING() As Integer
        Get
            If (BExIcons.smICON_GIS_COLOR_SHADING = -1) Then
                BExIcons.smICON_GIS_COLOR_SHADING = BExImageServices.SAPLoadIconIfNeededReturningIndex(844, "ICON_GIS_COLOR_SHADING")
            End If
            Return BExIcons.smICON_GIS_COLOR_SHADING
        End Get
    End Property

    Public Shared ReadOnly Property ICON_GIS_DEMOTE() As Integer
        Get
            If (BExIcons.smICON_GIS_DEMOTE = -1) Then
                BExIcons.smICON_GIS_DEMOTE = BExImageServices.SAPLoadIconIfNeededReturningIndex(845, "ICON_GIS_DEMOTE")
            End If
            Return BExIcons.smICON_GIS_DEMOTE
        End Get
    End Property

    Public Shared ReadOnly Property ICON_GIS_DOT_DENSITY() As Integer
        Get
            If (BExIcons.smICON_GIS_DOT_DENSITY = -1) Then
                BExIcons.smICON_GIS_DOT_DENSITY = BExImageServices.SAPLoadIconIfNeededReturningIndex(846, "ICON_GIS_DOT_DENSITY")
            End If
            Return BExIcons.smICON_GIS_DOT_DENSITY
        End Get
    End Property

    Public Shared ReadOnly Property ICON_GIS_LAYER_PROPERTIES() As Integer
        Get
            If (BExIcons.smICON_GIS_LAYER_PROPERTIES = -1) Then
                BExIcons.smICON_GIS_LAYER_PROPERTIES = BExImageServices.SAPLoadIconIfNeededReturningIndex(847, "ICON_GIS_LAYER_PROPERTIES")
            End If
            Return BExIcons.smICON_GIS_LAYER_PROPERTIES
        End Get
    End Property

    Public Shared ReadOnly Property ICON_GIS_PAN() As Integer
        Get
            If (BExIcons.smICON_GIS_PAN = -1) Then
                BExIcons.smICON_GIS_PAN = BExImageServices.SAPLoadIconIfNeededReturningIndex(848, "ICON_GIS_PAN")
            End If
            Return BExIcons.smICON_GIS_PAN
        End Get
    End Property

    Public Shared ReadOnly Property ICON_GIS_PIE() As Integer
        Get
            If (BExIcons.smICON_GIS_PIE = -1) Then
                BExIcons.smICON_GIS_PIE = BExImageServices.SAPLoadIconIfNeededReturningIndex(849, "ICON_GIS_PIE")
            End If
            Return BExIcons.smICON_GIS_PIE
        End Get
    End Property

    Public Shared ReadOnly Property ICON_GIS_PROMOTE() As Integer
        Get
            If (BExIcons.smICON_GIS_PROMOTE = -1) Then
                BExIcons.smICON_GIS_PROMOTE = BExImageServices.SAPLoadIconIfNeededReturningIndex(850, "ICON_GIS_PROMOTE")
            End If
            Return BExIcons.smICON_GIS_PROMOTE
        End Get
    End Property

    Public Shared ReadOnly Property ICON_GIS_SPATIAL_SELECT() As Integer
        Get
            If (BExIcons.smICON_GIS_SPATIAL_SELECT = -1) Then
                BExIcons.smICON_GIS_SPATIAL_SELECT = BExImageServices.SAPLoadIconIfNeededReturningIndex(851, "ICON_GIS_SPATIAL_SELECT")
            End If
            Return BExIcons.smICON_GIS_SPATIAL_SELECT
        End Get
    End Property

    Public Shared ReadOnly Property ICON_GIS_SYMBOL() As Integer
        Get
            If (BExIcons.smICON_GIS_SYMBOL = -1) Then
                BExIcons.smICON_GIS_SYMBOL = BExImageServices.SAPLoadIconIfNeededReturningIndex(852, "ICON_GIS_SYMBOL")
            End If
            Return BExIcons.smICON_GIS_SYMBOL
        End Get
    End Property

    ''' <summary>
    ''' The ten ICON_CALL_ properties take 853 through 862. ICON_CREATE_CALLBACK and
    ''' ICON_PROCESS_CALLBACK follow directly with 863 and 864.
    ''' </summary>
    Public Shared ReadOnly Property ICON_CALL_ANSWER() As Integer
        Get
            If (BExIcons.smICON_CALL_ANSWER = -1) Then
                BExIcons.smICON_CALL_ANSWER = BExImageServices.SAPLoadIconIfNeededReturningIndex(853, "ICON_CALL_ANSWER")
            End If
            Return BExIcons.smICON_CALL_ANSWER
        End Get
    End Property

    Public Shared ReadOnly Property ICON_CALL_ALTERNATE() As Integer
        Get
            If (BExIcons.smICON_CALL_ALTERNATE = -1) Then
                BExIcons.smICON_CALL_ALTERNATE = BExImageServices.SAPLoadIconIfNeededReturningIndex(854, "ICON_CALL_ALTERNATE")
            End If
            Return BExIcons.smICON_CALL_ALTERNATE
        End Get
    End Property

    Public Shared ReadOnly Property ICON_CALL_HOLD() As Integer
        Get
            If (BExIcons.smICON_CALL_HOLD = -1) Then
                BExIcons.smICON_CALL_HOLD = BExImageServices.SAPLoadIconIfNeededReturningIndex(855, "ICON_CALL_HOLD")
            End If
            Return BExIcons.smICON_CALL_HOLD
        End Get
    End Property

    Public Shared ReadOnly Property ICON_CALL_DEFLECT() As Integer
        Get
            If (BExIcons.smICON_CALL_DEFLECT = -1) Then
                BExIcons.smICON_CALL_DEFLECT = BExImageServices.SAPLoadIconIfNeededReturningIndex(856, "ICON_CALL_DEFLECT")
            End If
            Return BExIcons.smICON_CALL_DEFLECT
        End Get
    End Property

    Public Shared ReadOnly Property ICON_CALL_CONSULT() As Integer
        Get
            If (BExIcons.smICON_CALL_CONSULT = -1) Then
                BExIcons.smICON_CALL_CONSULT = BExImageServices.SAPLoadIconIfNeededReturningIndex(857, "ICON_CALL_CONSULT")
            End If
            Return BExIcons.smICON_CALL_CONSULT
        End Get
    End Property

    Public Shared ReadOnly Property ICON_CALL_CONFERENCE() As Integer
        Get
            If (BExIcons.smICON_CALL_CONFERENCE = -1) Then
                BExIcons.smICON_CALL_CONFERENCE = BExImageServices.SAPLoadIconIfNeededReturningIndex(858, "ICON_CALL_CONFERENCE")
            End If
            Return BExIcons.smICON_CALL_CONFERENCE
        End Get
    End Property

    Public Shared ReadOnly Property ICON_CALL_BLIND_TRANSFER() As Integer
        Get
            If (BExIcons.smICON_CALL_BLIND_TRANSFER = -1) Then
                BExIcons.smICON_CALL_BLIND_TRANSFER = BExImageServices.SAPLoadIconIfNeededReturningIndex(859, "ICON_CALL_BLIND_TRANSFER")
            End If
            Return BExIcons.smICON_CALL_BLIND_TRANSFER
        End Get
    End Property

    Public Shared ReadOnly Property ICON_CALL_RECONNECT() As Integer
        Get
            If (BExIcons.smICON_CALL_RECONNECT = -1) Then
                BExIcons.smICON_CALL_RECONNECT = BExImageServices.SAPLoadIconIfNeededReturningIndex(860, "ICON_CALL_RECONNECT")
            End If
            Return BExIcons.smICON_CALL_RECONNECT
        End Get
    End Property

    Public Shared ReadOnly Property ICON_CALL_RETRIEVE() As Integer
        Get
            If (BExIcons.smICON_CALL_RETRIEVE = -1) Then
                BExIcons.smICON_CALL_RETRIEVE = BExImageServices.SAPLoadIconIfNeededReturningIndex(861, "ICON_CALL_RETRIEVE")
            End If
            Return BExIcons.smICON_CALL_RETRIEVE
        End Get
    End Property

    Public Shared ReadOnly Property ICON_CALL_WARM_TRANSFER() As Integer
        Get
            If (BExIcons.smICON_CALL_WARM_TRANSFER = -1) Then
                BExIcons.smICON_CALL_WARM_TRANSFER = BExImageServices.SAPLoadIconIfNeededReturningIndex(862, "ICON_CALL_WARM_TRANSFER")
            End If
            Return BExIcons.smICON_CALL_WARM_TRANSFER
        End Get
    End Property

    Public Shared ReadOnly Property ICON_CREATE_CALLBACK() As Integer
        Get
            If (BExIcons.smICON_CREATE_CALLBACK = -1) Then
                BExIcons.smICON_CREATE_CALLBACK = BExImageServices.SAPLoadIconIfNeededReturningIndex(863, "ICON_CREATE_CALLBACK")
            End If
            Return BExIcons.smICON_CREATE_CALLBACK
        End Get
    End Property

    Public Shared ReadOnly Property ICON_PROCESS_CALLBACK() As Integer
        Get
            If (BExIcons.smICON_PROCESS_CALLBACK = -1) Then
                BExIcons.smICON_PROCESS_CALLBACK = BExImageServices.SAPLoadIconIfNeededReturningIndex(864, "ICON_PROCESS_CALLBACK")
            End If
            Return BExIcons.smICON_PROCESS_CALLBACK
        End Get
    End Property

    ''' <summary>
    ''' The ACTIVE (865) and INACTIVE (866) variants are two independently cached indices. Code that
    ''' alternates between them reads two properties, and each is resolved on its own first read.
    ''' </summary>
    Public Shared ReadOnly Property ICON_BW_RA_SETTING_ACTIVE() As Integer
        Get
            If (BExIcons.smICON_BW_RA_SETTING_ACTIVE = -1) Then
                BExIcons.smICON_BW_RA_SETTING_ACTIVE = BExImageServices.SAPLoadIconIfNeededReturningIndex(865, "ICON_BW_RA_SETTING_ACTIVE")
            End If
            Return BExIcons.smICON_BW_RA_SETTING_ACTIVE
        End Get
    End Property

    Public Shared ReadOnly Property ICON_BW_RA_SETTING_INACTIVE() As Integer
        Get
            If (BExIcons.smICON_BW_RA_SETTING_INACTIVE = -1) Then
                BExIcons.smICON_BW_RA_SETTING_INACTIVE = BExImageServices.SAPLoadIconIfNeededReturningIndex(866, "ICON_BW_RA_SETTING_INACTIVE")
            End If
            Return BExIcons.smICON_BW_RA_SETTING_INACTIVE
        End Get
    End Property

    ''' <summary>
    ''' ICON_SNC_INFO (867) and ICON_DELIVERY (868) are the last two numbers before the second run
    ''' of ICON_PPE_ names.
    ''' </summary>
    Public Shared ReadOnly Property ICON_SNC_INFO() As Integer
        Get
            If (BExIcons.smICON_SNC_INFO = -1) Then
                BExIcons.smICON_SNC_INFO = BExImageServices.SAPLoadIconIfNeededReturningIndex(867, "ICON_SNC_INFO")
            End If
            Return BExIcons.smICON_SNC_INFO
        End Get
    End Property

    Public Shared ReadOnly Property ICON_DELIVERY() As Integer
        Get
            If (BExIcons.smICON_DELIVERY = -1) Then
                BExIcons.smICON_DELIVERY = BExImageServices.SAPLoadIconIfNeededReturningIndex(868, "ICON_DELIVERY")
            End If
            Return BExIcons.smICON_DELIVERY
        End Get
    End Property

    ''' <summary>
    ''' These three ICON_PPE_ properties use 869 to 871, apart from the 825 to 842 run, because each
    ''' number follows its property's position in this file.
    ''' </summary>
    Public Shared ReadOnly Property ICON_PPE_ASSY_POS() As Integer
        Get
            If (BExIcons.smICON_PPE_ASSY_POS = -1) Then
                BExIcons.smICON_PPE_ASSY_POS = BExImageServices.SAPLoadIconIfNeededReturningIndex(869, "ICON_PPE_ASSY_POS")
            End If
            Return BExIcons.smICON_PPE_ASSY_POS
        End Get
    End Property

    Public Shared ReadOnly Property ICON_PPE_ASSY_HEAD() As Integer
        Get
            If (BExIcons.smICON_PPE_ASSY_HEAD = -1) Then
                BExIcons.smICON_PPE_ASSY_HEAD = BExImageServices.SAPLoadIconIfNeededReturningIndex(870, "ICON_PPE_ASSY_HEAD")
            End If
            Return BExIcons.smICON_PPE_ASSY_HEAD
        End Get
    End Property

    Public Shared ReadOnly Property ICON_PPE_PARTOF_ALT_ACT() As Integer
        Get
            If (BExIcons.smICON_PPE_PARTOF_ALT_ACT = -1) Then
                BExIcons.smICON_PPE_PARTOF_ALT_ACT = BExImageServices.SAPLoadIconIfNeededReturningIndex(871, "ICON_PPE_PARTOF_ALT_ACT")
            End If
            Return BExIcons.smICON_PPE_PARTOF_ALT_ACT
        End Get
    End Property

    ''' <summary>
    ''' ICON_BINARY_DOCUMENT, ICON_ANY_DOCUMENT and ICON_OTF_DOCUMENT take 872, 873 and 874.
    ''' </summary>
    Public Shared ReadOnly Property ICON_BINARY_DOCUMENT() As Integer
        Get
            If (BExIcons.smICON_BINARY_DOCUMENT = -1) Then
                BExIcons.smICON_BINARY_DOCUMENT = BExImageServices.SAPLoadIconIfNeededReturningIndex(872, "ICON_BINARY_DOCUMENT")
            End If
            Return BExIcons.smICON_BINARY_DOCUMENT
        End Get
    End Property

    Public Shared ReadOnly Property ICON_ANY_DOCUMENT() As Integer
        Get
            If (BExIcons.smICON_ANY_DOCUMENT = -1) Then
                BExIcons.smICON_ANY_DOCUMENT = BExImageServices.SAPLoadIconIfNeededReturningIndex(873, "ICON_ANY_DOCUMENT")
            End If
            Return BExIcons.smICON_ANY_DOCUMENT
        End Get
    End Property

    Public Shared ReadOnly Property ICON_OTF_DOCUMENT() As Integer
        Get
            If (BExIcons.smICON_OTF_DOCUMENT = -1) Then
                BExIcons.smICON_OTF_DOCUMENT = BExImageServices.SAPLoadIconIfNeededReturningIndex(874, "ICON_OTF_DOCUMENT")
            End If
            Return BExIcons.smICON_OTF_DOCUMENT
        End Get
    End Property

    ''' <summary>
    ''' This property makes no loader call and has no cached field of its own. It returns
    ''' BExIcons.TLB_WAD_LANG_DEP_TXT, so its result is whatever that member gives at the time of
    ''' each read. No getter in this file passes 875, the number between ICON_OTF_DOCUMENT's 874 and
    ''' ICON_FIELD_WITH_TEXT's 876.
    ''' </summary>
    Public Shared ReadOnly Property ICON_TEXT_FIELD() As Integer
        Get
            ' There is no -1 check here, so any caching or loading for this value depends entirely
            ' on how TLB_WAD_LANG_DEP_TXT produces it.
            Return BExIcons.TLB_WAD_LANG_DEP_TXT
        End Get
    End Property

    ''' <summary>
    ''' Resumes the lazy pattern with 876. Its own field smICON_FIELD_WITH_TEXT is separate from the
    ''' member that ICON_TEXT_FIELD returns, so resolving one never affects the other.
    ''' </summary>
    Public Shared ReadOnly Property ICON_FIELD_WITH_TEXT() As Integer
        Get
            If (BExIcons.smICON_FIELD_WITH_TEXT = -1) Then
                BExIcons.smICON_FIELD_WITH_TEXT = BExImageServices.SAPLoadIconIfNeededReturningIndex(876, "ICON_FIELD_WITH_TEXT")
            End If
            Return BExIcons.smICON_FIELD_WITH_TEXT
        End Get
    End Property

    ''' <summary>
    ''' Like ICON_TEXT_FIELD, this property returns another BExIcons member, TLB_WAD_SPAN, with no
    ''' check and no loader call. No getter in this file passes 877, which lies between 876 here and
    ''' ICON_TRANSPORT_PROPOSAL's 878.
    ''' </summary>
    Public Shared ReadOnly Property ICON_SIMPLE_FIELD() As Integer
        Get
            Return BExIcons.TLB_WAD_SPAN
        End Get
    End Property

    ''' <summary>
    ''' Back to the lazy pattern with 878, immediately after the two delegating properties.
    ''' </summary>
    Public Shared ReadOnly Property ICON_TRANSPORT_PROPOSAL() As Integer
        Get
            If (BExIcons.smICON_TRANSPORT_PROPOSAL = -1) Then
                BExIcons.smICON_TRANSPORT_PROPOSAL = BExImageServices.SAPLoadIconIfNeededReturningIndex(878, "ICON_TRANSPORT_PROPOSAL")
            End If
            Return BExIcons.smICON_TRANSPORT_PROPOSAL
        End Get
    End Property

    ''' <summary>
    ''' ICON_HELPASSISTENT_ON (879) and ICON_HELPASSISTENT_OFF (880) are separate cached indices.
    ''' Each name string repeats its property name exactly as spelled.
    ''' </summary>
    Public Shared ReadOnly Property ICON_HELPASSISTENT_ON() As Integer
        Get
            If (BExIcons.smICON_HELPASSISTENT_ON = -1) Then
                BExIcons.smICON_HELPASSISTENT_ON = BExImageServices.SAPLoadIconIfNeededReturningIndex(879, "ICON_HELPASSISTENT_ON")
            End If
            Return BExIcons.smICON_HELPASSISTENT_ON
        End Get
    End Property

    Public Shared ReadOnly Property ICON_HELPASSISTENT_OFF() As Integer
        Get
            If (BExIcons.smICON_HELPASSISTENT_OFF = -1) Then
                BExIcons.smICON_HELPASSISTENT_OFF = BExImageServices.SAPLoadIconIfNeededReturningIndex(880, "ICON_HELPASSISTENT_OFF")
            End If
            Return BExIcons.smICON_HELPASSISTENT_OFF
        End Get
    End Property

    ''' <summary>
    ''' ICON_DIALGHELP uses 881 and ICON_DIALOGHELPACTIV uses 882. Their name strings are passed
    ''' exactly as spelled in the property names.
    ''' </summary>
    Public Shared ReadOnly Property ICON_DIALGHELP() As Integer
        Get
            If (BExIcons.smICON_DIALGHELP = -1) Then
                BExIcons.smICON_DIALGHELP = BExImageServices.SAPLoadIconIfNeededReturningIndex(881, "ICON_DIALGHELP")
            End If
            Return BExIcons.smICON_DIALGHELP
        End Get
    End Property

    Public Shared ReadOnly Property ICON_DIALOGHELPACTIV() As Integer
        Get
            If (BExIcons.smICON_DIALOGHELPACTIV = -1) Then
                BExIcons.smICON_DIALOGHELPACTIV = BExImageServices.SAPLoadIconIfNeededReturningIndex(882, "ICON_DIALOGHELPACTIV")
            End If
            Return BExIcons.smICON_DIALOGHELPACTIV
        End Get
    End Property

    ''' <summary>
    ''' ICON_STATUS_CRITICAL takes 883, far from the other ICON_STATUS_ properties at 805 to 807.
    ''' </summary>
    Public Shared ReadOnly Property ICON_STATUS_CRITICAL() As Integer
        Get
            If (BExIcons.smICON_STATUS_CRITICAL = -1) Then
                BExIcons.smICON_STATUS_CRITICAL = BExImageServices.SAPLoadIconIfNeededReturningIndex(883, "ICON_STATUS_CRITICAL")
            End If
            Return BExIcons.smICON_STATUS_CRITICAL
        End Get
    End Property

    ''' <summary>
    ''' ICON_SYSTEM_SERVICE_FILLED (884) and ICON_SYSTEM_SERVICE_OFF (885) are resolved
    ''' independently of each other.
    ''' </summary>
    Public Shared ReadOnly Property ICON_SYSTEM_SERVICE_FILLED() As Integer
        Get
            If (BExIcons.smICON_SYSTEM_SERVICE_FILLED = -1) Then
                BExIcons.smICON_SYSTEM_SERVICE_FILLED = BExImageServices.SAPLoadIconIfNeededReturningIndex(884, "ICON_SYSTEM_SERVICE_FILLED")
            End If
            Return BExIcons.smICON_SYSTEM_SERVICE_FILLED
        End Get
    End Property

    ''' <summary>
    ''' This is the final getter, passing 885, the top of the 791 to 885 range. That range spans 95
    ''' numbers, of which 93 reach the loader, since 875 and 877 have no call here.
    ''' </summary>
    Public Shared ReadOnly Property ICON_SYSTEM_SERVICE_OFF() As Integer
        Get
            If (BExIcons.smICON_SYSTEM_SERVICE_OFF = -1) Then
                ' The same store-then-return sequence applies. A result other than -1 stays in
                ' smICON_SYSTEM_SERVICE_OFF for every later read of this property.
                BExIcons.smICON_SYSTEM_SERVICE_OFF = BExImageServices.SAPLoadIconIfNeededReturningIndex(885, "ICON_SYSTEM_SERVICE_OFF")
            End If
            Return BExIcons.smICON_SYSTEM_SERVICE_OFF
        End Get
    End Property


#End Region ' Statics

End Class
