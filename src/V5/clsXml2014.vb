' Maps payable rows and the ACES document root for the V5 namespace, and loads and saves whole
' ACES files. T_GENERAL_DATA_PAYABLE carries one value as element text plus optional Duration and
' Description attributes, ABTMTAMTCLAIMEDS lists such rows, and ACES holds a single RETURN
' element. Serialize writes a given ACES object graph to a file and the shared Deserialize reads
' one back; both build an XmlSerializer for ACES, show failures in a message box, pass the outcome
' back through exMessage and close the file in Finally.
Option Explicit On
Option Strict On

Namespace V5

    ''' <summary>
    ''' As a root this row is named ABTMT-AMT-CLAIMED; when nested in a container, the container's
    ''' XmlElement name is used instead.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlRootAttribute("ABTMT-AMT-CLAIMED", [Namespace]:="", IsNullable:=False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
    Public Class T_GENERAL_DATA_PAYABLE
        Private durationField As T_GENERAL_DATA_PAYABLEDuration

        ''' <summary>
        ''' Duration is written only while this is True, so a row built in code omits the attribute
        ''' by default.
        ''' </summary>
        Private durationFieldSpecified As Boolean

        Private descriptionField As T_GENERAL_DATA_PAYABLEDescription

        Private descriptionFieldSpecified As Boolean

        ''' <summary>
        ''' Becomes the element's text content, so Value "1500" with both flags False is written as
        ''' an ABTMT-AMT-CLAIMED element containing just 1500.
        ''' </summary>
        Private valueField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property Duration() As T_GENERAL_DATA_PAYABLEDuration
            Get
                Return Me.durationField
            End Get
            Set(value As T_GENERAL_DATA_PAYABLEDuration)
                Me.durationField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property DurationSpecified() As Boolean
            Get
                Return Me.durationFieldSpecified
            End Get
            Set(value As Boolean)
                Me.durationFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property Description() As T_GENERAL_DATA_PAYABLEDescription
            Get
                Return Me.descriptionField
            End Get
            Set(value As T_GENERAL_DATA_PAYABLEDescription)
                Me.descriptionField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property DescriptionSpecified() As Boolean
            Get
                Return Me.descriptionFieldSpecified
            End Get
            Set(value As Boolean)
                Me.descriptionFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlTextAttribute()> _
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set(value As String)
                Me.valueField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
     System.Xml.Serialization.XmlRootAttribute("ABTMT-AMT-CLAIMEDS", [Namespace]:="", IsNullable:=False)> _
    Partial Public Class ABTMTAMTCLAIMEDS
        ''' <summary>
        ''' Order:=0 fixes the element position; once one member of a type sets Order, XmlSerializer
        ''' requires it on all of that type's elements.
        ''' </summary>
        Private aBTMTAMTCLAIMEDField() As T_GENERAL_DATA_PAYABLE
        ''' <remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ABTMT-AMT-CLAIMED", Order:=0)> _
        Public Property ABTMTAMTCLAIMED() As T_GENERAL_DATA_PAYABLE()
            Get
                Return Me.aBTMTAMTCLAIMEDField
            End Get
            Set(value As T_GENERAL_DATA_PAYABLE())
                Me.aBTMTAMTCLAIMEDField = value
            End Set
        End Property
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     Global.System.SerializableAttribute(), _
     Global.System.Diagnostics.DebuggerStepThroughAttribute(), _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
     Global.System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
     Global.System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=False)> _
    Partial Public Class ACES

        ''' <summary>
        ''' The RETURN child of ACES; the brackets only escape the Visual Basic keyword, and the XML
        ''' name stays RETURN.
        ''' </summary>
        Private rETURNField As [RETURN]

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property [RETURN]() As [RETURN]
            Get
                Return Me.rETURNField
            End Get
            Set(value As [RETURN])
                Me.rETURNField = value
            End Set
        End Property


        ''' <summary>
        ''' Writes Obj, not the instance this is called on, and returns True on success with
        ''' exMessage set to "Success", or False with the exception text.
        ''' </summary>
        Public Function Serialize(FileName As String, Obj as ACES, Optional ByRef exMessage As String = "") As Boolean
            ' Construct an instance of the XmlSerializer with the type of object that is being serialized.
            Dim mySerializer As System.Xml.Serialization.XmlSerializer = Nothing
            Dim myWriter As System.IO.StreamWriter = Nothing
            Try
                    ' The root element name comes from ACES itself, so the file starts with an
                    ' ACES element.
                    mySerializer = New System.Xml.Serialization.XmlSerializer(GetType(ACES))
                    ' Create a new file stream to write the serialized object to.
                    myWriter = New System.IO.StreamWriter(FileName)
                    ' The StreamWriter has already created or truncated the file, so an exception
                    ' here leaves it partial or empty.
                    mySerializer.Serialize(myWriter, Obj)
                    ' Flushes the buffered text to disk before success is reported.
                    myWriter.Close()
                    exMessage = "Success"
                return true
            Catch ex As Exception
                If Debugger.IsAttached = True Then
                    ' With a debugger attached the format yields the method label, then Err and
                    ' the message, then Stack and the trace, each on its own line; the button
                    ' pressed is ignored.
                    MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.ACES.Serialize ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Hand)
                Else
                    MessageBox.Show("V5.Xml Save " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                End If
                exMessage = ex.Message
                    Return False
            Finally
                ' Closes the writer on every path, including after a throw midway, and swallows
                ' any error from closing so it cannot replace the returned result.
                Try
                    If myWriter IsNot Nothing Then
                        myWriter.Close()
                        myWriter = Nothing
                    End If
                    mySerializer = Nothing
                Catch ex As Exception
                End Try
            End Try
        End Function
        ''' <summary>
        ''' Shared so a file can be loaded without an existing ACES; returns Nothing with the
        ''' exception text in exMessage on any failure.
        ''' </summary>
        Public Shared Function Deserialize(FileName As String, Optional ByRef exMessage As string = "") As ACES
            ' Construct an instance of the XmlSerializer with the type of object that is being serialized.
        Dim mySerializer As System.Xml.Serialization.XmlSerializer = Nothing
        Dim myFileStream As System.IO.FileStream = Nothing
        Dim myObject As ACES = Nothing
        Try
            mySerializer = New System.Xml.Serialization.XmlSerializer(GetType(ACES))
            ' Open the file stream to read the serialized object from.
            myFileStream = New System.IO.FileStream(FileName, System.IO.FileMode.Open, System.IO.FileAccess.Read)
            ' Throws if the root element is not ACES or the XML is malformed; the Catch turns that
            ' into a Nothing result.
            myObject = CType(mySerializer.Deserialize(myFileStream), ACES)
            exMessage = "Success"
            return myObject
        Catch ex As Exception
            ' A missing file fails earlier at FileMode.Open and reaches this same handler.
            If Debugger.IsAttached = True Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.ACES.Deserialize ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Hand)
            Else
                MessageBox.Show("V5.Xml Read " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            End If
            exMessage = ex.Message
            Return Nothing
        Finally
            ' Releases the read handle on every path, so the file can be rewritten after a failed
            ' load.
            Try
                If myFileStream IsNot Nothing Then
                    myFileStream.Close()
                    myFileStream = Nothing
                End If
                mySerializer = Nothing
            Catch ex As Exception
            End Try
        End Try
    End Function
End Class

End Namespace
