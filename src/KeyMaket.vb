' Generates a batch of 100 three-character keys, each one letter followed by two different digits,
' and turns them into source text for a key-check function in a .NET dialect and a VB6 dialect.
' Button1_Click empties the shared lists and calls GetAssesseeCode 100 times. Each candidate key
' is judged by IsCodeExists, which both checks it and records it into Codes, Nums and Chars, so
' those lists must be cleared before a new batch. The keys are stored quoted in KeysList, which is
' bound to ListBox1. MakeCode reads them by position, so key i answers disk suffix i, and
' Button2_Click shuffles the list to re-pair keys and suffixes before regenerating.
Imports System.ComponentModel
Imports System.Text

Public Class KeyMaket
    ''' <summary>
    ''' The clock ticks are reduced below Integer.MaxValue so the Long value fits the Integer seed
    ''' parameter.
    ''' </summary>
    Dim RndomGen As New Random(CType(Date.Now.Ticks Mod Integer.MaxValue, Integer))
    ''' <summary>
    ''' Every letter appears the same number of times, so a random index gives each letter equal
    ''' odds.
    ''' </summary>
    Private CharList As Char() = {"A", "B", "C", "D", "E", "F", "G", _
    "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", _
    "U", "V", "W", "X", "Y", "Z", "A", "B", "C", "D", "E", "F", "G", _
    "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", _
    "U", "V", "W", "X", "Y", "Z", "A", "B", "C", "D", "E", "F", "G", _
    "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", _
    "U", "V", "W", "X", "Y", "Z", "A", "B", "C", "D", "E", "F", "G", _
    "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", _
    "U", "V", "W", "X", "Y", "Z", "A", "B", "C", "D", "E", "F", "G", _
    "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", _
    "U", "V", "W", "X", "Y", "Z", "A", "B", "C", "D", "E", "F", "G", _
    "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", _
    "U", "V", "W", "X", "Y", "Z"}
    ''' <summary>
    ''' Every digit appears the same number of times, so a random index gives each digit equal odds.
    ''' </summary>
    Private NumList As Char() = {"1", "2", "3", "4", "5", "6", "7", "8", "9", "0", _
                    "1", "2", "3", "4", "5", "6", "7", "8", "9", "0", _
                    "1", "2", "3", "4", "5", "6", "7", "8", "9", "0", _
                    "1", "2", "3", "4", "5", "6", "7", "8", "9", "0", _
                    "1", "2", "3", "4", "5", "6", "7", "8", "9", "0", _
                    "1", "2", "3", "4", "5", "6", "7", "8", "9", "0", _
                    "1", "2", "3", "4", "5", "6", "7", "8", "9", "0", _
                    "1", "2", "3", "4", "5", "6", "7", "8", "9", "0", _
                    "1", "2", "3", "4", "5", "6", "7", "8", "9", "0", _
                    "1", "2", "3", "4", "5", "6", "7", "8", "9", "0", _
                    "1", "2", "3", "4", "5", "6", "7", "8", "9", "0"}

    ''' <summary>
    ''' Every accepted full code, newest first; this catches repeats once Nums has been cleared.
    ''' </summary>
    Dim Codes As New List(Of String)
    ''' <summary>
    ''' Digit pairs already handed out; IsCodeExists clears this list partway through a batch.
    ''' </summary>
    Dim Nums As New List(Of String)
    ''' <summary>
    ''' One entry per accepted use of a letter; IsCodeExists counts these to cap each letter at six
    ''' uses.
    ''' </summary>
    Dim Chars As New List(Of String)

    ''' <summary>
    ''' Quoted keys in generation order; this order decides which disk suffix each key answers in
    ''' MakeCode.
    ''' </summary>
    Private KeysList As New BindingList(Of String)

    Private m_Code As String

    ''' <summary>
    ''' Builds a string of 9 to 22 random characters from one list and keeps the first Len of them.
    ''' Next(8, 22) gives 8 to 21, and the loop runs Lent+1 times. Len is only ever 1 or 2 here, so
    ''' it always fits inside the built string.
    ''' </summary>
    Private Function CreateRandomString(ByVal IsNum As Boolean, ByVal Len As Integer) As String
        Dim Lent As Integer = RndomGen.Next(8, 22)
        Dim Sb As New System.Text.StringBuilder
        If IsNum Then
            For i As Integer = 0 To Lent
                Sb.Append(NumList(RndomGen.Next(0, NumList.Length)))
            Next
        Else
            For i As Integer = 0 To Lent
                Sb.Append(CharList(RndomGen.Next(0, CharList.Length)))
            Next
        End If
        Return Sb.ToString.Substring(0, Len).ToUpper
    End Function
    ''' <summary>
    ''' Draws one letter plus two digits until IsCodeExists accepts the result. With ReturnTailer
    ''' False, two more random letters, which are not checked, are put in front to give five
    ''' characters. Any exception yields an empty string.
    ''' </summary>
    Friend Function GetAssesseeCode(Optional ByVal ReturnTailer As Boolean = True) As String
        Dim ReturnValue As String = ""
        Dim FrontHead As String = ""
        Dim Found As Boolean = False
        Dim I As Integer = 0

        Try
            While Not Found
                I += 1
                FrontHead = CreateRandomString(False, 1) & CreateRandomString(True, 2)

                ' IsCodeExists also records parts of rejected candidates, so each retry narrows
                ' the choices that remain.
                If IsCodeExists(FrontHead) = 0 Then
                    ReturnValue = FrontHead
                    Exit While
                End If
            End While

            If Not ReturnTailer Then
                ReturnValue = CreateRandomString(False, 2) & ReturnValue
            End If
            Return ReturnValue
        Catch ex As Exception
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Returns 1 to reject and 0 to accept. The checks run in order, and each part that passes is
    ''' recorded before the next check: no repeated character, an unused digit pair, a letter used
    ''' at most six times, and an unused full code. Example: "B33" fails at once on the repeated 3,
    ''' and "B34" fails on the pair if "C34" was accepted earlier.
    ''' </summary>
    Public Function IsCodeExists(ByVal ID As String) As Integer
        Dim R1 As New List(Of String)
        For i As Integer = 0 To ID.Length - 1
            Dim tmp As String = ID.Substring(i, 1)
            If R1.Contains(tmp) Then
                Return 1
            Else
                R1.Add(tmp)
            End If
        Next

        ' Only 90 pairs of different digits exist (10 × 9), which is fewer than 100 keys, so pair
        ' tracking is reset. While the list holds exactly 81 keys, every attempt clears it, so the
        ' 82nd key passes the pair check.
        If KeysList.Count = 81 OrElse KeysList.Count = 162 Then Nums.Clear()

        Dim NumsPart As String = ID.Substring(1)
        If Nums.Contains(NumsPart) Then
            Return 1
        Else
            Nums.Insert(0, NumsPart)
        End If

        Dim Letter As String = ID.Substring(0, 1)
        ' Counts earlier uses of this letter. A seventh use is refused, and 26 letters × 6 uses
        ' allows 156 keys.
        Dim Cnt As Integer = (From process In Chars Where process.ToUpper = Letter.ToUpper _
            Select process).Count
        If Cnt > 5 Then
            Return 1
        Else
            Chars.Insert(0, Letter)
        End If

        ' After Nums has been reset a digit pair can come up again, so the whole code is checked
        ' here.
        If Codes.Contains(ID) Then
            Return 1
        Else
            Codes.Insert(0, ID)
        End If
        Return 0
    End Function

    Private Sub KeyMaket_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ListBox1.DataSource = KeysList
    End Sub
    ''' <summary>
    ''' Holds the last generated source. After MakeCode it is the VB6 text, because that is assigned
    ''' last.
    ''' </summary>
    Public Property Code() As String
        Get
            Return m_Code
        End Get
        Set(ByVal value As String)
            If m_Code <> value Then
                m_Code = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The tracking lists must be emptied first, or IsCodeExists would reject candidates against
    ''' the previous batch.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        KeysList.Clear()
        Codes.Clear()
        Nums.Clear()
        Chars.Clear()
        Code = ""

        For i As Integer = 0 To 99
            Dim CurrentCode As String = GetAssesseeCode()
            ' Wraps the key in double quotes so MakeCode can paste it straight in as a string
            ' literal.
            KeysList.Add(String.Format("{0}{1}{0}", Chr(34), CurrentCode))
        Next
        MakeCode()
    End Sub

    ''' <summary>
    ''' Needs at least 100 keys, because it reads indexes 0 to 99. It emits one If/ElseIf branch per
    ''' index i that matches the disk suffix for i with key i, and closes the chain at i = 99 with
    ''' an Else that returns False.
    ''' </summary>
    Private Sub MakeCode()
        If KeysList.Count < 100 Then
            MessageBox.Show(String.Format("Key List is empty !{0}Please Make keys first by clicking 'Make Key'.", Environment.NewLine), "Empty")
        Else
            Dim sb As New StringBuilder
            sb.AppendLine("''' <summary>")
            sb.AppendFormat("''' Generated by Key Generator Version 15.10.21 on {1}/{2}/{3}{0}", Environment.NewLine, Now.Day, Now.Month, Now.Year)
            sb.AppendLine("''' </summary>")
            sb.AppendFormat("{0}", Environment.NewLine)
            sb.AppendFormat("Public Shared Function fn_CheckKey(ByVal DiskID As String, ByVal key As String) As Boolean{0}", Environment.NewLine)
            ' The generated .NET check uppercases the key and keeps its first three characters. It
            ' keeps only the last two characters of DiskID, to match the three-character keys and
            ' two-digit suffixes.
            sb.AppendFormat("{1}key = key.ToUpper(){0}", Environment.NewLine, vbTab)
            sb.AppendFormat("{1}If key.Length >= 3 Then{0}", Environment.NewLine, vbTab)
            sb.AppendFormat("{1}{1}key = key.Substring(0, 3){0}", Environment.NewLine, vbTab)
            sb.AppendFormat("{1}End If{0}", Environment.NewLine, vbTab)
            sb.AppendFormat("{0}", Environment.NewLine)
            sb.AppendFormat("{1}If DiskID.Length >= 2 Then{0}", Environment.NewLine, vbTab)
            sb.AppendFormat("{1}{1}DiskID = DiskID.Substring(DiskID.Length - 2){0}", Environment.NewLine, vbTab)
            sb.AppendFormat("{1}End If{0}", Environment.NewLine, vbTab)
            sb.AppendFormat("{0}", Environment.NewLine)

            For i As Integer = 0 To 99
                Dim Ccode As String = KeysList(i)
                If i = 99 Then
                    ' The index is padded with "0" (Chr(48)) to two digits, so i = 7 emits DiskID
                    ' = "07".
                    sb.AppendFormat("{1}ElseIf ((DiskID = {4}{2}{4}) And key = {3}) Then{0}", Environment.NewLine, vbTab, i.ToString.PadLeft(2, Chr(48)), Ccode, Chr(34))
                    sb.AppendFormat("{1}{1}Return True{0}", Environment.NewLine, vbTab)
                    sb.AppendFormat("{1}Else{0}", Environment.NewLine, vbTab, i.ToString.PadLeft(2, Chr(48)), Ccode)
                    sb.AppendFormat("{1}{1}Return False{0}", Environment.NewLine, vbTab)
                    sb.AppendFormat("{1}End If{0}", Environment.NewLine, vbTab, i.ToString.PadLeft(2, Chr(48)), Ccode)

                Else
                    If i = 0 Then
                        sb.AppendFormat("{1}If ((DiskID = {4}{2}{4}) And key = {3}) Then{0}", Environment.NewLine, vbTab, i.ToString.PadLeft(2, Chr(48)), Ccode, Chr(34))
                        sb.AppendFormat("{1}{1}Return True{0}", Environment.NewLine, vbTab)
                    Else
                        sb.AppendFormat("{1}ElseIf ((DiskID = {4}{2}{4}) And key = {3}) Then{0}", Environment.NewLine, vbTab, i.ToString.PadLeft(2, Chr(48)), Ccode, Chr(34))
                        sb.AppendFormat("{1}{1}Return True{0}", Environment.NewLine, vbTab)
                    End If
                End If
            Next

            sb.AppendFormat("End Function{0}", Environment.NewLine)
            ' Shown in TextBoxNET here; Code is overwritten further down by the VB6 text.
            Code = sb.ToString
            TextBoxNET.Text = Code

            Dim sb2 As New StringBuilder
            sb2.AppendLine("rem ''' <summary>")
            sb2.AppendFormat("rem ''' Generated by Key Generator Version 15.10.21 on {1}/{2}/{3}{0}", Environment.NewLine, Now.Day, Now.Month, Now.Year)
            sb2.AppendLine("rem ''' </summary>")
            sb2.AppendFormat("{0}", Environment.NewLine)
            ' The VB6 version has no uppercasing or trimming step and compares DiskID with the
            ' bare index, so i = 7 emits DiskID = 7.
            sb2.AppendFormat("Function fn_CheckKey(DiskID As String, key As String) As Boolean{0}", Environment.NewLine)

            For i As Integer = 0 To 99
                Dim Ccode As String = KeysList(i)
                If i = 99 Then
                    sb2.AppendFormat("{1}ElseIf ((DiskID = {2}) And key = {3}) Then{0}", Environment.NewLine, vbTab, i.ToString.Trim, Ccode, Chr(34))
                    sb2.AppendFormat("{1}{1}fn_CheckKey = True{0}", Environment.NewLine, vbTab)
                    sb2.AppendFormat("{1}Else{0}", Environment.NewLine, vbTab, i.ToString.Trim, Ccode)
                    sb2.AppendFormat("{1}{1}fn_CheckKey = False{0}", Environment.NewLine, vbTab)
                    sb2.AppendFormat("{1}End If{0}", Environment.NewLine, vbTab, i.ToString.Trim, Ccode)

                Else
                    If i = 0 Then
                        sb2.AppendFormat("{1}If ((DiskID = {2}) And key = {3}) Then{0}", Environment.NewLine, vbTab, i.ToString.Trim, Ccode, Chr(34))
                        sb2.AppendFormat("{1}{1}fn_CheckKey = True{0}", Environment.NewLine, vbTab)
                    Else
                        sb2.AppendFormat("{1}ElseIf ((DiskID = {2}) And key = {3}) Then{0}", Environment.NewLine, vbTab, i.ToString.Trim, Ccode, Chr(34))
                        sb2.AppendFormat("{1}{1}fn_CheckKey = True{0}", Environment.NewLine, vbTab)
                    End If
                End If
            Next

            sb2.AppendFormat("End Function{0}", Environment.NewLine)
            Code = sb2.ToString
            TextBoxVB6.Text = Code
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Ordering by a fresh random number for each item shuffles the keys. Rebuilding KeysList
        ' re-pairs keys with indexes, so the regenerated code gives each disk suffix a different
        ' key.
        Dim Rnd2 As New Random
        Dim List As List(Of String) = (From process In KeysList
                                Order By Rnd2.Next
                                Select process).ToList
        KeysList.Clear()
        For Each Item In List
            KeysList.Add(Item)
        Next
        MakeCode()
    End Sub

    ''' <summary>
    ''' Raises the focused box above any control that overlaps it.
    ''' </summary>
    Private Sub TextBoxNET_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxNET.GotFocus
        TextBoxNET.BringToFront()
    End Sub

    ''' <summary>
    ''' Raises the focused box above any control that overlaps it.
    ''' </summary>
    Private Sub TextBoxVB6_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxVB6.GotFocus
        TextBoxVB6.BringToFront()
    End Sub

    ''' <summary>
    ''' Regenerates the source from the current KeysList without making new keys. If the list holds
    ''' fewer than 100 keys, MakeCode only shows its message.
    ''' </summary>
    Private Sub ButtonWriteCode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWriteCode.Click
        MakeCode()
    End Sub

End Class
