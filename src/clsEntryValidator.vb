' Shared checks on string entries. Each check returns a Boolean and sets the ByRef Message to an
' error text naming EntryName, or "Value" when EntryName is empty, and sets it to String.Empty
' when the check passes. Every check except RegularExpMatched returns True when the entry is
' invalid, while RegularExpMatched returns True when the entry is valid, so callers must read the
' results with the opposite sense.
Imports Microsoft.VisualBasic
Imports System
Imports System.Text.RegularExpressions

<Serializable()> _
Public Class clsEntryValidator

    Public Shared Function IsNullOrEmpty(ByRef Value As String, Optional ByVal EntryName As String = "", Optional ByRef Message As String = "") As Boolean

        ' Only Nothing and "" fail here, while a string of spaces passes; use IsNullOrWhiteSpace
        ' to catch blanks.
        If String.IsNullOrEmpty(Value) = True Then
            Message = String.Format("Invalid entry, {0} can not be empty.", IIf(EntryName = "", "Value", EntryName.Trim))
            Return True
        Else
            Message = String.Empty
            Return False
        End If

    End Function

    Public Shared Function IsNullOrWhiteSpace(ByRef Value As String, Optional ByVal EntryName As String = "", Optional ByRef Message As String = "") As Boolean

        If String.IsNullOrWhiteSpace(Value) = True Then
            Message = String.Format("Invalid entry, {0} can not be empty / blank.", IIf(EntryName = "", "Value", EntryName.Trim))
            Return True
        Else
            Message = String.Empty
            Return False
        End If

    End Function

    Public Shared Function IsNumerical(ByRef Value As String, Optional ByVal EntryName As String = "", Optional ByRef Message As String = "") As Boolean

        ' IsNumeric from Microsoft.VisualBasic decides: "12.5" gives False with an empty Message,
        ' and "abc" gives True.
        If Not IsNumeric(Value) Then
            Message = String.Format("Invalid entry, Numeric input is required for {0}.", IIf(EntryName = "", "Value", EntryName.Trim))
            Return True
        Else
            Message = String.Empty
            Return False
        End If

    End Function

    Public Shared Function haveCharacterLength(ByRef Value As String, ByVal Length As Integer, Optional ByVal EntryName As String = "", Optional ByRef Message As String = "") As Boolean


        ' Value must not be Nothing, because Length is read directly. Example with Length 10:
        ' "ABC" gives True and the Message "Invalid entry, Value must have a length of 10
        ' character(s)."
        If Not Value.Length = Length Then
            Message = String.Format("Invalid entry, {0} must have a length of {1} character(s).", IIf(EntryName = "", "Value", EntryName.Trim), Length)
            Return True
        Else
            Message = String.Empty
            Return False
        End If


    End Function

    Public Shared Function exceedCharacterLength(ByRef Value As String, ByVal Length As Integer, Optional ByVal EntryName As String = "", Optional ByRef Message As String = "") As Boolean


        ' A length equal to the limit passes: with Length 5, "ABCDE" returns False and "ABCDEF"
        ' returns True. Value must not be Nothing.
        If Value.Length > Length Then
            Message = String.Format("Invalid entry, {0} length should not exceed {1} character(s).", IIf(EntryName = "", "Value", EntryName.Trim), Length)
            Return True
        Else
            Message = String.Empty
            Return False
        End If


    End Function

    Public Shared Function minimumCharacterLength(ByRef Value As String, ByVal Length As Integer, Optional ByVal EntryName As String = "", Optional ByRef Message As String = "") As Boolean


        ' A length equal to the minimum passes: with Length 3, "AB" returns True and "ABC" returns
        ' False. Value must not be Nothing.
        If Value.Length < Length Then
            Message = String.Format("Invalid entry, {0} need to have length of atleast {1} character(s).", IIf(EntryName = "", "Value", EntryName.Trim), Length)
            Return True
        Else
            Message = String.Empty
            Return False
        End If

    End Function

    ''' <summary>
    ''' When RegxOption is left out it is Nothing, which is RegexOptions.None.
    ''' </summary>
    Public Shared Function RegularExpMatched(ByRef Input As String, ByVal Pattern As String, Optional ByVal RegxOption As RegexOptions = Nothing, Optional ByVal EntryName As String = "", Optional ByRef Message As String = "") As Boolean

        ' Nothing used as an Integer is 0, so this tests for a zero-length match. A failed match
        ' has length 0, and so does an empty match such as pattern "\d*" on "abc", so that case
        ' also counts as invalid. The match may fall anywhere in Input unless Pattern anchors it
        ' with ^ and $.
        If Regex.Match(Input, Pattern, RegxOption).Length = Nothing Then
            Message = String.Format("Invalid entry{0}", IIf(EntryName = "", ".", ", " & EntryName.Trim))
            Return False
        Else
            Message = String.Empty
            Return True
        End If


    End Function

End Class
