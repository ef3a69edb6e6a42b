Imports System.IO

''' <summary>
''' New or open a return. The New page takes a client of the register, a financial year and a
''' return period, makes the return (clsReturn.New and InitNew) and writes its file into the folder
''' txtDirectory; the Open page reads a return file (clsReturn.Deserialize). Either way the return
''' is left in ReturnObject and the dialog ends with OK. PageToShow picks the pages shown.
''' </summary>
Public Class frmProjectDialog

    Private AssesseeRegister As clsRegister

    Private _ReturnObject As clsReturn
    Public ReadOnly Property ReturnObject() As clsReturn
        Get
            Return _ReturnObject
        End Get
    End Property

    Private _PageToShow As enmShowNewOpenPage = enmShowNewOpenPage.Both
    Public Property PageToShow() As enmShowNewOpenPage
        Get
            Return _PageToShow
        End Get
        Set(ByVal value As enmShowNewOpenPage)
            _PageToShow = value
            tabPages.TabPages.Clear()
            If value <> enmShowNewOpenPage.OpenOnly Then tabPages.TabPages.Add(tpNew)
            If value <> enmShowNewOpenPage.NewOnly Then tabPages.TabPages.Add(tpOpen)
            tabPages.SelectedIndex = 0
        End Set
    End Property

    Public Sub New(ByVal AssesseeReg As clsRegister)

        ' This call is required by the designer.
        InitializeComponent()

        AssesseeRegister = AssesseeReg
        Try
            ' Bound to the register's own table, so clients added in the Client Registry show here.
            cmbClient.DisplayMember = "AssesseeName"
            cmbClient.ValueMember = "ID"
            cmbClient.DataSource = AssesseeRegister.SearchDataSet.Tables(clsRegister.RegisterTableName)

            For Year As Integer = 2012 To clsGlobals.EXPIRY_YEAR - 1
                cmbFinancialYear.Items.Add(String.Format("{0}-{1}", Year, Year + 1))
            Next
            cmbFinancialYear.SelectedIndex = cmbFinancialYear.Items.Count - 1

            cmbReturnPeriod.DisplayMember = "DisplayItem"
            cmbReturnPeriod.ValueMember = "ValueItem"
            cmbReturnPeriod.DataSource = clsReturn.ReturnPeriodList
        Catch ex As Exception
            MessageBox.Show("Project Dialog " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        PageToShow = enmShowNewOpenPage.Both
    End Sub

    Private Sub frmProjectDialog_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        _ReturnObject = Nothing
        SuggestFileName()
    End Sub

    ''' <summary>
    ''' The file name offered for a new return: client, financial year and period.
    ''' </summary>
    Private Sub SuggestFileName() Handles cmbClient.SelectedIndexChanged, cmbFinancialYear.TextChanged, cmbReturnPeriod.SelectedIndexChanged
        Try
            Dim Period As String = If(CInt(cmbReturnPeriod.SelectedValue) = enmST_Return_Period.Select, "", cmbReturnPeriod.Text)
            Dim Name As String = String.Format("{0} {1} {2}", cmbClient.Text, cmbFinancialYear.Text, Period).Trim
            For Each c As Char In Path.GetInvalidFileNameChars
                Name = Name.Replace(c, "-"c)
            Next
            txtFileName.Text = Name & clsReturn.Extension
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnBrowseDirectory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowseDirectory.Click
        Using dlg As New FolderBrowserDialog
            If Directory.Exists(txtDirectory.Text) Then dlg.SelectedPath = txtDirectory.Text
            If dlg.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then txtDirectory.Text = dlg.SelectedPath
        End Using
    End Sub

    Private Sub btnBrowseFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowseFile.Click
        Using dlg As New OpenFileDialog
            dlg.Filter = String.Format("Return files (*{0})|*{0}|All files (*.*)|*.*", clsReturn.Extension)
            If Directory.Exists(txtDirectory.Text) Then dlg.InitialDirectory = txtDirectory.Text
            If dlg.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then txtFile.Text = dlg.FileName
        End Using
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Dim ErrorString As String = ""
        If tabPages.SelectedTab Is tpNew Then
            If CreateNewReturn(ErrorString) Then
                Me.DialogResult = Windows.Forms.DialogResult.OK
            Else
                MessageBox.Show(ErrorString, "New Return", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        ElseIf ValidateAndOpenReturnFile(txtFile.Text.Trim, ErrorString, True) Then
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If
    End Sub

    ''' <summary>
    ''' Makes the new return from the New page and writes its file. False with the reasons in
    ''' ErrorString when a value is missing or wrong, the file exists already or cannot be written.
    ''' </summary>
    Private Function CreateNewReturn(ByRef ErrorString As String) As Boolean
        Dim Client As DataRowView = TryCast(cmbClient.SelectedItem, DataRowView)
        Dim RetObj As New clsReturn
        RetObj.InitNew()
        ' The settings' choices InitNew took, with the dialog's values on top.
        Dim Prop As clsReturnProperty = RetObj.ReturnProperties.Copy
        Dim msg As String = ""

        If Client Is Nothing Then
            msg &= "> Please select a client from the register." & Environment.NewLine
        Else
            Prop.AssesseeName = Client.Item("AssesseeName").ToString
            Prop.STCNumber = Client.Item("STCNo").ToString
        End If
        Prop.FinancialYear = cmbFinancialYear.Text.Trim
        If cmbReturnPeriod.SelectedValue IsNot Nothing Then Prop.ReturnPeriod = CType(cmbReturnPeriod.SelectedValue, enmST_Return_Period)
        msg &= Prop.ValidateFinancialYear() & Prop.ValidateReturnPeriod()

        Dim FileName As String = txtFileName.Text.Trim
        If Not Directory.Exists(txtDirectory.Text.Trim) Then
            msg &= String.Format("> Folder '{0}' not found.", txtDirectory.Text) & Environment.NewLine
        ElseIf FileName = "" Then
            msg &= "> Please enter a file name." & Environment.NewLine
        Else
            If Not String.IsNullOrEmpty(clsReturn.Extension) AndAlso Not FileName.EndsWith(clsReturn.Extension, StringComparison.OrdinalIgnoreCase) Then
                FileName &= clsReturn.Extension
            End If
            FileName = Path.Combine(txtDirectory.Text.Trim, FileName)
            If File.Exists(FileName) Then
                msg &= String.Format("> The file '{0}' exists already: open it, or choose another name.", FileName) & Environment.NewLine
            End If
        End If
        If msg <> "" Then
            ErrorString = msg
            Return False
        End If

        Prop.FileName = FileName
        RetObj.AcceptReturnProperties(Prop)
        RetObj.PartA.PremisesCode = Client.Item("PremisesCode").ToString
        RetObj.PartA.Constitution = Client.Item("Constitution").ToString
        RetObj.ReturnFileName = FileName
        RetObj.AssesseeDatabaseRow = getAssesseeInfo(Client.Row)
        If Not RetObj.Serialize(ErrorString) Then
            ErrorString = String.Format("> The return file could not be written.{0}  {1}", Environment.NewLine, ErrorString)
            Return False
        End If
        _ReturnObject = RetObj
        Return True
    End Function

    ''' <summary>
    ''' Reads the return file into ReturnObject. False, with the reason in ErrorString (and shown
    ''' when ShowErrorMessage), when the file is missing or is no return file.
    ''' </summary>
    Public Function ValidateAndOpenReturnFile(ByVal FileName As String, Optional ByRef ErrorString As String = "", Optional ByVal ShowErrorMessage As Boolean = True) As Boolean
        Dim RetObj As clsReturn = Nothing
        Dim exMessage As String = ""
        If String.IsNullOrEmpty(FileName) OrElse Not File.Exists(FileName) Then
            ErrorString = String.Format("Return file '{0}' not found.", FileName)
        Else
            RetObj = clsReturn.Deserialize(FileName, exMessage)
            If RetObj Is Nothing Then ErrorString = String.Format("'{0}' is not a valid return file.{1}{2}", FileName, Environment.NewLine, exMessage)
        End If
        If RetObj Is Nothing Then
            If ShowErrorMessage Then MessageBox.Show(ErrorString, "Open Return", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return False
        End If

        ' The name the file has now, wherever it was saved before.
        RetObj.ReturnFileName = FileName
        Dim Row As DataRow = AssesseeRegister.SearchDataSet.Tables(clsRegister.RegisterTableName).AsEnumerable.FirstOrDefault(Function(r) r.Item("STCNo").ToString = RetObj.STCNumber)
        If Row IsNot Nothing Then RetObj.AssesseeDatabaseRow = getAssesseeInfo(Row)
        _ReturnObject = RetObj
        Return True
    End Function

    ''' <summary>
    ''' The register row of the client with its (first) address.
    ''' </summary>
    Private Function getAssesseeInfo(ByVal Row As DataRow) As clsAssesseeInfo
        Dim Address As DataRow = AssesseeRegister.SearchDataSet.Tables(clsRegister.AddressTableName).AsEnumerable.FirstOrDefault(Function(r) r.Item("RegisterID").ToString = Row.Item("ID").ToString)
        Dim A As Func(Of String, String) = Function(Column) If(Address Is Nothing, "", Address.Item(Column).ToString)
        Return New clsAssesseeInfo(Row.Item("ID").ToString, Row.Item("AssesseeName").ToString, Row.Item("STCNo").ToString, Row.Item("Modified").ToString,
                                   A("AddressLine1"), A("AddressLine2"), A("Phone"), A("PIN"), A("Comment"), A("Commissionerate"), A("Division"), A("Range"), A("Modified"))
    End Function

End Class
