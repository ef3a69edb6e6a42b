''' <summary>
''' The activation form: shows this machine's code and takes a product key. Keys are checked by
''' fn_CheckKey, which has the shape KeyMaket.MakeCode writes. The part that hands an accepted key
''' to the start form is in KeyForm.StartUp.vb.
''' </summary>
Partial Public Class KeyForm

    ''' <summary>
    ''' Disk number ("00" to "99", the last two characters of a machine code) to its key. The
    ''' generated table of KeyMaket is not part of the source, so this holds no key and
    ''' fn_CheckKey accepts none.
    ''' </summary>
    Private Shared ReadOnly KeyTable As New Dictionary(Of String, String)

    Public Property ProductID() As String
        Get
            Return txtMachineCode.Text
        End Get
        Set(ByVal value As String)
            txtMachineCode.Text = value
        End Set
    End Property

    ''' <summary>
    ''' Only the first three characters of the key, upper-cased, and the last two characters of
    ''' the machine code count.
    ''' </summary>
    Public Shared Function fn_CheckKey(ByVal DiskID As String, ByVal key As String) As Boolean
        key = key.ToUpper()
        If key.Length >= 3 Then
            key = key.Substring(0, 3)
        End If

        If DiskID.Length >= 2 Then
            DiskID = DiskID.Substring(DiskID.Length - 2)
        End If

        If KeyTable.ContainsKey(DiskID) AndAlso KeyTable(DiskID) = key Then
            Return True
        Else
            Return False
        End If
    End Function

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Close()
    End Sub

End Class
