' Stand-in for the report viewer control (Microsoft.Reporting.WinForms), a renderer with no Mono implementation.
' It lays out no report: RefreshReport lists, for every data source of the local report, the fields of the bound
' object(s) as "name = value" rows, so the figures can be seen on screen. The field list and its order come from
' the <DataSet> of the same name in the embedded report definition (.rdlc) when there is one, else from the
' object's public properties. Printing, export, zoom and the document map are not there (ZoomMode and
' DocumentMapWidth are only kept).
Imports System.ComponentModel
Imports System.Reflection
Imports System.Runtime.CompilerServices
Imports System.Windows.Forms
Imports System.Xml.Linq

Namespace Microsoft.Reporting.WinForms

    Public Enum ZoomMode
        FullPage
        PageWidth
        Percent
    End Enum

    ''' <summary>A named data source of a local report: a list, DataTable, BindingSource or single object.</summary>
    Public Class ReportDataSource
        Public Sub New()
        End Sub
        Public Sub New(ByVal name As String, ByVal dataSourceValue As Object)
            Me.Name = name
            Me.Value = dataSourceValue
        End Sub
        Public Property Name As String = ""
        Public Property Value As Object
    End Class

    Public Class ReportDataSourceCollection
        Inherits System.Collections.ObjectModel.Collection(Of ReportDataSource)
    End Class

    Public Class LocalReport
        Private m_ReportEmbeddedResource As String = ""
        Private m_ResourceAssembly As Assembly

        Public ReadOnly Property DataSources As New ReportDataSourceCollection

        ''' <summary>Manifest name of the report definition, looked up in the assembly that sets it.</summary>
        Public Property ReportEmbeddedResource As String
            Get
                Return m_ReportEmbeddedResource
            End Get
            <MethodImpl(MethodImplOptions.NoInlining)>
            Set(ByVal value As String)
                m_ReportEmbeddedResource = value
                m_ResourceAssembly = Assembly.GetCallingAssembly()
            End Set
        End Property

        ''' <summary>The fields of the named data set in the report definition: (field name, data field); Nothing without a definition.</summary>
        Friend Function GetFields(ByVal DataSetName As String) As List(Of KeyValuePair(Of String, String))
            If String.IsNullOrEmpty(m_ReportEmbeddedResource) Then Return Nothing
            Dim asm = m_ResourceAssembly
            If asm Is Nothing OrElse asm.GetManifestResourceInfo(m_ReportEmbeddedResource) Is Nothing Then
                asm = AppDomain.CurrentDomain.GetAssemblies().FirstOrDefault(Function(a) Not a.IsDynamic AndAlso a.GetManifestResourceInfo(m_ReportEmbeddedResource) IsNot Nothing)
            End If
            If asm Is Nothing Then Throw New InvalidOperationException("The report definition '" & m_ReportEmbeddedResource & "' has not been specified")
            Dim doc As XDocument
            Using s = asm.GetManifestResourceStream(m_ReportEmbeddedResource)
                doc = XDocument.Load(s)
            End Using
            Dim ds = doc.Descendants().FirstOrDefault(Function(e) e.Name.LocalName = "DataSet" AndAlso CStr(e.Attribute("Name")) = DataSetName)
            If ds Is Nothing Then Return Nothing
            Return ds.Descendants().Where(Function(e) e.Name.LocalName = "Field") _
                .Select(Function(f) New KeyValuePair(Of String, String)(CStr(f.Attribute("Name")),
                        If(f.Elements().FirstOrDefault(Function(d) d.Name.LocalName = "DataField")?.Value, CStr(f.Attribute("Name"))))).ToList()
        End Function
    End Class

    Public Class ReportViewer
        Inherits UserControl

        Private ReadOnly m_List As New ListView With {.Dock = DockStyle.Fill, .View = View.Details, .FullRowSelect = True, .GridLines = True, .HeaderStyle = ColumnHeaderStyle.Nonclickable}

        Public Sub New()
            m_List.Columns.Add("Field", 200)
            m_List.Columns.Add("Value", 400)
            Controls.Add(m_List)
        End Sub

        Public ReadOnly Property LocalReport As New LocalReport
        Public Property ZoomMode As ZoomMode = ZoomMode.PageWidth
        Public Property DocumentMapWidth As Integer = 25

        ''' <summary>Lists the fields of every data source again from the objects as they are now; a report that
        ''' can't be read shows its error in the viewer, as the real one does, instead of throwing.</summary>
        Public Sub RefreshReport()
            m_List.BeginUpdate()
            Try
                m_List.Items.Clear()
                For Each source In LocalReport.DataSources
                    Dim fields = LocalReport.GetFields(source.Name)
                    For Each item In Rows(source.Value)
                        Dim props = TypeDescriptor.GetProperties(item)
                        If fields Is Nothing Then fields = props.Cast(Of PropertyDescriptor).Select(Function(p) New KeyValuePair(Of String, String)(p.Name, p.Name)).ToList()
                        For Each f In fields
                            Dim p = props.Find(f.Value, True)
                            m_List.Items.Add(New ListViewItem(New String() {f.Key, Format(If(p Is Nothing, Nothing, p.GetValue(item)))}))
                        Next
                    Next
                Next
            Catch ex As Exception
                m_List.Items.Add(New ListViewItem(New String() {"Error", ex.Message}))
            Finally
                m_List.EndUpdate()
            End Try
        End Sub

        ''' <summary>The rows of a data source value: a BindingSource's list, a DataTable's rows, a list's items, or the object itself.</summary>
        Private Shared Function Rows(ByVal value As Object) As IEnumerable(Of Object)
            If value Is Nothing OrElse TypeOf value Is Type Then Return New Object() {}
            If TypeOf value Is DataTable Then Return DirectCast(value, DataTable).DefaultView.Cast(Of Object)()
            If TypeOf value Is IListSource Then Return DirectCast(value, IListSource).GetList().Cast(Of Object)()
            If TypeOf value Is IEnumerable AndAlso Not TypeOf value Is String Then Return DirectCast(value, IEnumerable).Cast(Of Object)()
            Return New Object() {value}
        End Function

        Private Shared Function Format(ByVal value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            If TypeOf value Is Double OrElse TypeOf value Is Decimal OrElse TypeOf value Is Single Then Return String.Format("{0:N2}", value)
            If TypeOf value Is Date Then Return CDate(value).ToString("dd/MM/yyyy")
            Return value.ToString()
        End Function
    End Class
End Namespace
