''' <summary>
''' Creates designer objects by loading a named class through reflection from a DLL in a folder the
''' caller gives. One weak reference per designer lets a live instance be handed out again. Each
''' loaded class must implement the matching nested interface, IReportDesigner or IQueryDesigner, or
''' the cast in its property fails. Because the cache is weak, an instance survives only while some
''' caller still holds it; after collection, the next access creates a fresh one, possibly from a
''' different path.
''' </summary>
Public NotInheritable Class BExTools
    Private Const cReportDesignerClass As String = "com.sap.bi.et.ReportDesigner.RDbReportDesigner"
    Private Const cReportDesignerAssemblyFile As String = "BExReportDesigner.dll"

    Private Const cQueryDesignerClass As String = "com.sap.bi.et.QueryDesigner.QDbQueryDesigner"
    Private Const cQueryDesignerAssemblyFile As String = "BExQueryDesigner.dll"

    Private Shared Function GetClassFromAssembly(ByVal iPath As String, _
                            ByVal iAssemblyName As String, _
                            ByVal iFullSpecifiedClassName As String) As Object

        ' iPath and the file name are combined, so iPath must be the folder holding the DLL.
        Dim lAssembly = System.Reflection.Assembly.LoadFrom(IO.Path.Combine(iPath, iAssemblyName))
        ' If the class name is not found, GetType returns Nothing and CreateInstance throws, and
        ' the class needs a public parameterless constructor.
        Return Activator.CreateInstance(lAssembly.GetType(iFullSpecifiedClassName))
    End Function

    Public Interface IReportDesigner

        Property ReportName() As String

        Sub Run()

        Sub Run(ByVal iQuery As String, ByVal iInfoProvider As String)

        Sub Run(ByVal iQueryView As String)
    End Interface

    Public Interface IQueryDesigner

        Property QueryUid() As String
        Property QueryGenUniId() As String
        Property QueryName() As String
        Property InfoProviderName() As String

        Function Run() As Boolean
        Function StartQueryDeleted() As Boolean
    End Interface

    ''' <summary>
    ''' Neither reference keeps a designer alive by itself, and Target turns Nothing once the
    ''' designer has been collected.
    ''' </summary>
    Private Shared mReportDesigner As WeakReference
    Private Shared mQueryDesignerRef As WeakReference

    Public Shared ReadOnly Property ReportDesigner(ByVal iPath As String) As IReportDesigner
        Get

            ' A live instance is reused and iPath is then ignored, as in QueryDesigner. The local
            ' holds it, so a collection between the check and the return cannot take it.
            Dim lReportDesigner As IReportDesigner = Nothing
            If Not mReportDesigner Is Nothing Then lReportDesigner = CType(mReportDesigner.Target, IReportDesigner)
            If lReportDesigner Is Nothing Then

                lReportDesigner = CType(GetClassFromAssembly(iPath, cReportDesignerAssemblyFile, cReportDesignerClass), IReportDesigner)
                mReportDesigner = New WeakReference(lReportDesigner)
            End If

            Return lReportDesigner
        End Get
    End Property

    ''' <summary>
    ''' Follows the same reuse-or-load steps as ReportDesigner, with its own weak reference, so the
    ''' two designers are cached independently.
    ''' </summary>
    Public Shared ReadOnly Property QueryDesigner(ByVal iPath As String) As IQueryDesigner
        Get
            Dim lQueryDesigner As IQueryDesigner = Nothing
            If Not mQueryDesignerRef Is Nothing Then lQueryDesigner = CType(mQueryDesignerRef.Target, IQueryDesigner)
            If lQueryDesigner Is Nothing Then

                lQueryDesigner = CType(GetClassFromAssembly(iPath, cQueryDesignerAssemblyFile, cQueryDesignerClass), IQueryDesigner)
                mQueryDesignerRef = New WeakReference(lQueryDesigner)
            End If

            Return lQueryDesigner
        End Get
    End Property

End Class
