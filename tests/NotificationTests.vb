Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms

' frmDataEntry closes unless a debugger is attached, so the tests call its jobs without showing it.
Public Class NotificationTests

    Const Any As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance
    Shared ReadOnly Folder As FieldInfo = GetType(clsST3Data).Assembly.GetType("EvsaTia.clsGlobals").GetField("m_DatabaseFolder", BindingFlags.NonPublic Or BindingFlags.Static)

    Private Shared Function Member(o As Object, name As String) As Object
        Dim p = o.GetType().GetProperty(name, Any)
        Return If(p IsNot Nothing, p.GetValue(o), o.GetType().GetField(name, Any).GetValue(o))
    End Function

    Private Shared Sub Invoke(o As Object, name As String)
        o.GetType().GetMethod(name, Any).Invoke(o, {Nothing, EventArgs.Empty})
    End Sub

    ''' <summary>Runs job against a copy of the shipped database (the program's folder pointed at it).</summary>
    Private Shared Sub WithDatabase(job As Action)
        Dim dir = Path.Combine(Path.GetTempPath(), "nt" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        File.Copy(Path.Combine(Path.GetDirectoryName(GetType(NotificationTests).Assembly.Location), "SLDMMXIV.sdf"), Path.Combine(dir, "SLDMMXIV.sdf"))
        Dim old = Folder.GetValue(Nothing)
        Folder.SetValue(Nothing, dir)
        Try
            job()
        Finally
            Folder.SetValue(Nothing, old)
            Directory.Delete(dir, True)
        End Try
    End Sub

    ''' <summary>Answers the dialogs a job opens: fills and accepts frmAddNewNotification, Yes to
    ''' "Sure ?", OK to any other message box (its caption kept in Captions).</summary>
    Private Class Answerer
        Implements IDisposable
        Public Captions As New List(Of String)
        Private WithEvents T As New Timer With {.Interval = 50}
        Private ReadOnly Fill As Action(Of dortazaNotifications)
        Sub New(fill As Action(Of dortazaNotifications))
            Me.Fill = fill
            T.Start()
        End Sub
        Private Sub Tick(s As Object, e As EventArgs) Handles T.Tick
            For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                If Not f.Visible Then Continue For
                If TypeOf f Is frmAddNewNotification Then
                    Fill(DirectCast(f, frmAddNewNotification).SourceRow)
                    Invoke(f, "OK_Button_Click")
                ElseIf f.GetType().Name = "MessageBoxForm" Then
                    Captions.Add(f.Text)
                    f.DialogResult = If(f.Text = "Sure ?", DialogResult.Yes, DialogResult.OK)
                End If
            Next
        End Sub
        Sub Dispose() Implements IDisposable.Dispose
            T.Dispose()
        End Sub
    End Class

    <Fact>
    Public Sub AbatementAddedInDataEntryIsListedByTheReturnLookup()
        WithDatabase(
            Sub()
                Dim frm As New frmDataEntry
                Assert.True(frm.CreateAbatementDatabase())
                Assert.True(frm.GenerteAbatementDataset())
                DirectCast(Member(frm, "cmbAbateService"), ComboBox).SelectedValue = 1L
                Using a As New Answerer(Sub(src)
                                            src.NotTable.Rows(0)("Notification") = "99/2099-ST"
                                            src.SlNoTable.Rows(0)("SerialNo") = "7A"
                                            src.SlNoTable.Rows(0)("AbatePercent") = 70D
                                        End Sub)
                    Assert.True(frm.AddNewAbtNotification())
                    Assert.Equal({"Sure ?"}, a.Captions)
                End Using

                Dim dlg As New frmAbatementNotificDialog
                dlg.DataSetSource = New clsST3Data().AbatementDataset
                dlg.SelNotification = "99/2099-ST"
                dlg.SelSerialNo = "7A"
                Invoke(dlg, "OK_Button_Click")
                Assert.Equal(DialogResult.OK, dlg.DialogResult)
                Assert.Equal(1L, CLng(dlg.ReturnRow("Service_ID")))
                Assert.Equal("7A", dlg.ReturnRow("SerialNo"))
                Assert.Equal(70D, CDec(dlg.ReturnRow("AbatePercent")))
            End Sub)
    End Sub

    <Fact>
    Public Sub KeyGeneratorButtonOpensKeyMaket()
        Dim frm As New frmDataEntry
        Dim btn = DirectCast(Member(frm, "btnShowKeyGenerator"), Button)
        GetType(Button).GetMethod("OnClick", Any).Invoke(btn, {EventArgs.Empty})
        Dim key = Application.OpenForms.OfType(Of KeyMaket)().Single(Function(k) k.Visible)
        Assert.Same(frm, key.Owner)
        key.Close()
        frm.Dispose()
    End Sub
End Class
