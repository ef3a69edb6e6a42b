' Maps an XML document whose root element is ACES, holding one RETURN child, to objects through
' XmlSerializer, and saves or loads it at a file path. Serialize is an instance method but writes
' the object passed as Obj, which need not be Me; the shared Deserialize builds a new instance.
' Both report failure by showing a message box and setting exMessage instead of throwing.
Namespace ST3V2
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=false)>  _
Public Class ACES
    
    Private rETURNField As [RETURN]
    
    Public Property [RETURN]() As [RETURN]
        Get
            Return Me.rETURNField
        End Get
        Set
            Me.rETURNField = value
        End Set
    End Property
    ''' <summary>
    ''' Returns True and sets exMessage to "Success" only after the whole object is written;
    ''' StreamWriter overwrites any existing file at FileName.
    ''' </summary>
    Public Function Serialize(ByVal FileName As String, ByVal Obj As ACES, Optional ByRef exMessage As String = "") As Boolean

        Dim xs As System.Xml.Serialization.XmlSerializer = Nothing
        Dim xtw As System.IO.StreamWriter = Nothing
        Try
            xs = New Xml.Serialization.XmlSerializer(GetType(ACES))
            xtw = New System.IO.StreamWriter(FileName)
            xs.Serialize(xtw, Obj)
            ' Closing here flushes buffered text before success is reported; the Finally block
            ' closes again on every path, failures included.
            xtw.Close()
            exMessage = "Success"
            Return True

        Catch ex As Exception
            Windows.Forms.MessageBox.Show("Xml Save " & ex.Message)
            exMessage = ex.Message
            Return False
        Finally
            ' The inner Try swallows errors from closing, so they cannot replace the result
            ' already chosen.
            Try

                If xtw IsNot Nothing Then
                    xtw.Close()
                    xtw = Nothing
                End If
                xs = Nothing
            Catch ex As Exception

            End Try

        End Try

    End Function 'Serialize

    Public Shared Function Deserialize(ByVal FileName As String, Optional ByRef exMessage As String = "") As ACES
        Dim xs As System.Xml.Serialization.XmlSerializer = Nothing
        Dim fs As System.IO.FileStream = Nothing
        Dim obj As ACES = Nothing

        Try
            xs = New Xml.Serialization.XmlSerializer(GetType(ACES))
            ' FileMode.Open makes a missing file fail into the Catch rather than create one.
            fs = New System.IO.FileStream(FileName, IO.FileMode.Open, IO.FileAccess.Read)
            obj = CType(xs.Deserialize(fs), ACES)
            exMessage = "Success"
            Return obj

        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show("Xml Read " & ex.Message)
            exMessage = ex.Message
            ' Callers must check for Nothing, with the reason left in exMessage.
            Return Nothing
        Finally
            Try
                If fs IsNot Nothing Then
                    fs.Close()
                    fs = Nothing
                End If
                xs = Nothing
            Catch ex As Exception

            End Try
        End Try
    End Function 'Deserialize

End Class


End Namespace
