Imports System.IO
Imports System.Reflection
Imports System.Threading

Partial Public Class StartupTests

    Private Const Flags As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public

    ''' <summary>
    ''' One start's licence step (frmStartUp.IsProductActivated) on the given database; it must
    ''' refuse. It runs on a thread of its own: on expiry it calls Application.ExitThread, which
    ''' closes that thread's forms; Mono posts its quit message to the queue of the thread that
    ''' started Windows Forms, where it would end the next dialog of a later test, so it is taken
    ''' off here. Returns the clsProductKey.
    ''' </summary>
    Private Shared Function CheckLicence(file As String, ByRef keyRows As DataTable, ByRef programEnds As Boolean) As Object
        Dim result As Boolean = True, pk As Object = Nothing, ends As Boolean, err As Exception = Nothing
        Dim t As New Thread(Sub()
                                Try
                                    Dim f As New frmStartUp
                                    pk = Activator.CreateInstance(GetType(frmStartUp).GetNestedType("clsProductKey", BindingFlags.NonPublic), "Data Source=" & file & ";Encrypt Database=True;Password=YOUR_DATABASE_PASSWORD;File Mode=Read Write;Persist Security Info=False;")
                                    GetType(frmStartUp).GetProperty("ProductKey", Flags).SetValue(f, pk)
                                    result = GetType(frmStartUp).GetMethod("IsProductActivated", Flags).Invoke(f, Nothing)
                                    ends = GetType(frmStartUp).GetField("m_ProgramEnds", Flags).GetValue(f)
                                Catch ex As Exception
                                    err = ex
                                End Try
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        Assert.True(t.Join(60000), "the licence check did not end")
        System.Windows.Forms.Application.DoEvents()
        If err IsNot Nothing Then Throw New Exception("licence check failed", err)
        Assert.False(result)
        pk.GetType().GetMethod("ReFillDataset", Flags).Invoke(pk, Nothing)
        keyRows = CType(pk.GetType().GetProperty("SearchDataSet", Flags).GetValue(pk), DataSet).Tables("KEY")
        programEnds = ends
        Return pk
    End Function

    ''' <summary>
    ''' A fresh database is refused; a stored key row is wiped at the expiry and replaced by the
    ''' row marked expired, and every later start refuses with that row still the only one.
    ''' </summary>
    <Fact>
    Public Sub LicenceIsRefusedAndTheRowMarkedExpiredStaysFirst()
        Dim file As String = Path.Combine(Path.GetTempPath(), "lic" & Guid.NewGuid().ToString("N") & ".sdf")
        IO.File.Copy(Path.Combine(Path.GetDirectoryName(GetType(StartupTests).Assembly.Location), "SLDMMXIV.sdf"), file)
        Try
            Dim rows As DataTable = Nothing, ends As Boolean
            ' Fresh copy: no key row; refused, the program ends, and nothing is written.
            Dim pk = CheckLicence(file, rows, ends)
            Assert.True(ends)
            Assert.Equal(0, rows.Rows.Count)
            ' A stored row (its pKey "K47" is no key) is wiped at the expiry; the row marked
            ' expired takes its place on this and every later start.
            pk.GetType().GetMethod("SaveToDb", Flags).Invoke(pk, {"K47", False, Now, "", "", "", "", "", ""})
            For i = 1 To 2
                CheckLicence(file, rows, ends)
                Assert.True(ends)
                Dim only = rows.Rows.Cast(Of DataRow).Single()
                Assert.Equal("__EXPIRED__", only("Description").ToString.Trim)
                Assert.Equal("", only("pKey").ToString)
            Next
        Finally
            IO.File.Delete(file)
        End Try
    End Sub

    ''' <summary>getCpuID reads the machine code through WMI: the same digits on every call.</summary>
    <Fact>
    Public Sub MachineCodeIsTheSameOnEveryCall()
        Using f As New frmStartUp
            Dim getCpuID = GetType(frmStartUp).GetMethod("getCpuID", Flags)
            Dim code As String = getCpuID.Invoke(f, Nothing)
            Assert.Matches("^[0-9]{3,12}$", code)
            Assert.Equal(code, getCpuID.Invoke(f, Nothing))
        End Using
    End Sub

End Class
