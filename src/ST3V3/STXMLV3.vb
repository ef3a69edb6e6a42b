' Reads and writes a whole document as an XML file through XmlSerializer, with ACES as the root
' object holding one RETURN. Serialize writes a given ACES to a path, and Deserialize builds a new
' one from a path. On failure, both show a message box, put the exception text in exMessage, and
' return False or Nothing instead of throwing. Also defines the ABTMT-AMT-CLAIMEDS container and
' T_GENERAL_DATA_PAYABLE, whose optional attributes follow the Specified convention.
Imports System.Xml.Serialization
Imports System.IO
Imports System.ComponentModel
Namespace ST3V3
<Serializable(), _
 DebuggerStepThroughAttribute(), _
 DesignerCategoryAttribute("code"), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 XmlRootAttribute([Namespace]:="", IsNullable:=False), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
Public Class ACES

    Private rETURNField As [RETURN]

    ''' <summary>
    ''' With no XmlElement attribute, the child element takes the property name RETURN. The brackets
    ''' only escape the VB keyword and are not part of the XML name.
    ''' </summary>
    Public Property [RETURN]() As [RETURN]
        Get
            Return Me.rETURNField
        End Get
        Set(ByVal value As [RETURN])
            Me.rETURNField = value
        End Set
    End Property

    ''' <summary>
    ''' Writes the Obj argument, not the instance the method is called on, so x.Serialize(path, y)
    ''' saves y. On return, exMessage holds either Success or the exception text.
    ''' </summary>
    Public Function Serialize(ByVal FileName As String, ByVal Obj As ACES, Optional ByRef exMessage As String = "") As Boolean
        ''------------------------------------------------------------
        '' Serializes the object into file.
        ''------------------------------------------------------------
        Dim xmlWriter As System.Xml.Serialization.XmlSerializer = Nothing
        Dim txtWriter As StreamWriter = Nothing
        Try
            xmlWriter = New XmlSerializer(GetType(ACES))
            ' Creating the StreamWriter creates the file or truncates an existing one. A failure
            ' in Serialize on the next line can therefore leave a partly written file in place of
            ' the old content.
            txtWriter = New StreamWriter(FileName)
            xmlWriter.Serialize(txtWriter, Obj)
            'remember to close the file after you are done.
            txtWriter.Close()
            exMessage = "Success"
            Return True
        Catch ex As Exception
            MessageBox.Show("Xml Save " + ex.Message)
            exMessage = ex.Message
            Return False
        Finally
            ' Close may run here a second time after the success path already closed the writer,
            ' which has no effect. The inner Try swallows anything it throws, so the returned
            ' value stands.
            Try
                If Not txtWriter Is Nothing Then
                    txtWriter.Close()
                    txtWriter = Nothing
                End If
                xmlWriter = Nothing
            Catch ex As Exception
            End Try
        End Try
    End Function
    ''' <summary>
    ''' Returns Nothing both when the file can't be opened and when its content doesn't fit the ACES
    ''' shape; exMessage carries the reason.
    ''' </summary>
    Public Shared Function Deserialize(ByVal FileName As String, Optional ByRef exMessage As String = "") As ACES
        ''------------------------------------------------------------
        '' Deserializes the object from file.
        ''------------------------------------------------------------
        Dim xmlReader As System.Xml.Serialization.XmlSerializer = Nothing
        Dim txtReader As System.IO.FileStream = Nothing
        Dim Obj As ACES = Nothing
        Try
            xmlReader = New XmlSerializer(GetType(ACES))
            txtReader = New FileStream(FileName, FileMode.Open, FileAccess.Read)
            Obj = CType(xmlReader.Deserialize(txtReader), ACES)
            'close the file after the read
            exMessage = "Success"
            Return Obj
        Catch ex As Exception
            MessageBox.Show("Xml Read " + ex.Message)
            exMessage = ex.Message
            Return Nothing
        Finally
            Try
                If Not txtReader Is Nothing Then
                    txtReader.Close()
                    txtReader = Nothing
                End If
                xmlReader = Nothing
            Catch ex As Exception
            End Try
        End Try
    End Function

End Class

<Serializable(), _
 DesignerCategoryAttribute("code"), _
 DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 XmlRootAttribute("ABTMT-AMT-CLAIMEDS", [Namespace]:="", IsNullable:=False)> _
Public Class ABTMTAMTCLAIMEDS

    Private aBTMTAMTCLAIMEDField() As T_GENERAL_DATA_PAYABLE

    <XmlElementAttribute("ABTMT-AMT-CLAIMED")> _
    Public Property ABTMTAMTCLAIMED() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aBTMTAMTCLAIMEDField
        End Get
        Set(ByVal value As T_GENERAL_DATA_PAYABLE())
            Me.aBTMTAMTCLAIMEDField = value
        End Set
    End Property

End Class

''' <summary>
''' This XmlRoot name applies only when an item is serialized on its own. Inside a container, the
''' element name comes from that container's XmlElement, for example ABTMT-AMT-CLAIMED or
''' SRV-PROVIDED.
''' </summary>
<Serializable(), _
 DesignerCategoryAttribute("code"), _
 DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 XmlRootAttribute("ABTMT-AMT-CLAIMED", [Namespace]:="", IsNullable:=False)> _
Public Class T_GENERAL_DATA_PAYABLE

    Private durationField As T_GENERAL_DATA_PAYABLEDuration

    ''' <summary>
    ''' Duration is written as an attribute only while this flag is True, and on read the flag is
    ''' set True only if the attribute was present. Setting Duration alone leaves it out of the
    ''' file.
    ''' </summary>
    Private durationFieldSpecified As Boolean

    Private descriptionField As T_GENERAL_DATA_PAYABLEDescription

    Private descriptionFieldSpecified As Boolean

    Private valueField As String

    <XmlAttributeAttribute()> _
    Public Property Duration() As T_GENERAL_DATA_PAYABLEDuration
        Get
            Return Me.durationField
        End Get
        Set(ByVal value As T_GENERAL_DATA_PAYABLEDuration)
            Me.durationField = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property DurationSpecified() As Boolean
        Get
            Return Me.durationFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.durationFieldSpecified = value
        End Set
    End Property

    <XmlAttributeAttribute()> _
    Public Property Description() As T_GENERAL_DATA_PAYABLEDescription
        Get
            Return Me.descriptionField
        End Get
        Set(ByVal value As T_GENERAL_DATA_PAYABLEDescription)
            Me.descriptionField = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property DescriptionSpecified() As Boolean
        Get
            Return Me.descriptionFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.descriptionFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The element's text content, kept as a String with no parsing; for an element whose text is
    ''' 1500 it holds "1500".
    ''' </summary>
    <XmlTextAttribute()> _
    Public Property Value() As String
        Get
            Return Me.valueField
        End Get
        Set(ByVal value As String)
            Me.valueField = value
        End Set
    End Property

End Class

End Namespace
