' Converts a return document between an XML file and an object graph. ACES is the root and holds
' one RETURN. RETURN holds the header, the TAXABLE-SERVICES list and further sections, and
' HEADERDATA holds the header fields. Serialize writes an ACES graph to a file and the Shared
' Deserialize reads one back, both through XmlSerializer, which takes element and attribute names
' from the attributes on these classes. Neither method throws to its caller: each shows a message
' box, reports through a ByRef message and signals failure by its return value, so callers must
' check False or Nothing.
Imports System.IO
Imports System.Xml.Serialization

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=False)> _
Partial Public Class ACES

    ''' <summary>
    ''' The root's only child. When it is Nothing, XmlSerializer writes an empty ACES element,
    ''' because null reference members are omitted.
    ''' </summary>
    Private rETURNField As [RETURN]

    Public Property [RETURN]() As [RETURN]
        Get
            Return Me.rETURNField
        End Get
        Set(ByVal value As [RETURN])
            Me.rETURNField = value
        End Set
    End Property

    ''' <summary>
    ''' Writes the Obj argument, not the instance the method is called on, so any ACES instance can
    ''' make the call. On success exMessage becomes "Success" and True is returned. On any exception
    ''' it shows a dialog, copies the exception text into exMessage and returns False, so a failed
    ''' write can leave a partly written file behind.
    ''' </summary>
    Public Function Serialize(ByVal FileName As String, ByVal Obj As ACES, Optional ByRef exMessage As String = "") As Boolean

        Dim serializer As XmlSerializer = Nothing
        Dim objWriter As StreamWriter = Nothing

        Try
            ' Create an instance of the XmlSerializer specifying type.
            serializer = New XmlSerializer(GetType(ACES))
            ' Opening a StreamWriter on a path creates the file or truncates an existing one and
            ' encodes as UTF-8, so an earlier file with this name is lost even when serialization
            ' then fails.
            objWriter = New StreamWriter(FileName)
            ' Use the Serialize method to store the object's state.
            serializer.Serialize(objWriter, Obj)
            ' Closing here flushes the buffered XML to disk before "Success" is reported. A second
            ' Close in Finally on an already closed writer has no further effect.
            objWriter.Close()
            exMessage = "Success"
            Return True
        Catch ex As Exception
            ' The dialog blocks until it is dismissed, so a failure interrupts the user even when
            ' the caller also reads exMessage.
            MessageBox.Show("Xml Save " & ex.Message)
            exMessage = ex.Message
            Return False
        Finally
            ' Runs after both the Return True and the Return False paths. It closes the writer
            ' when an exception came before the Close in the Try, and it swallows any cleanup
            ' error so the result already chosen is not replaced.
            Try
                If Not objWriter Is Nothing Then
                    objWriter.Close()
                    objWriter = Nothing
                End If
                serializer = Nothing
            Catch ex As Exception

            End Try
        End Try
    End Function

    ''' <summary>
    ''' Shared, so it is called on the class and needs no instance. The file's root element must be
    ''' ACES in no namespace, as the XmlRoot attribute requires. It returns the new graph, or
    ''' Nothing after showing a dialog when the file is missing, the XML is malformed or a value
    ''' does not fit its property type.
    ''' </summary>
    Public Shared Function Deserialize(ByVal FileName As String, Optional ByRef exMessage As String = "") As ACES

        Dim serializer As XmlSerializer = Nothing
        ' The FileStream is opened with FileMode.Open, which needs an existing file, and asks only
        ' for read access, so a read-only file can still be opened.
        Dim fStream As FileStream = Nothing
        Dim onj As ACES = Nothing

        Try
            ' Create an instance of the XmlSerializer specifying type.
            serializer = New XmlSerializer(GetType(ACES))

            ' A FileStream is needed to read the XML document.
            fStream = New FileStream(FileName, FileMode.Open, FileAccess.Read)

            ' Use the Deserialize method to restore the object's state.
            onj = CType(serializer.Deserialize(fStream), ACES)
            ' Set only after the whole document has been read, so a caller that sees "Success"
            ' also gets a non-Nothing result.
            exMessage = "Success"
            Return onj
        Catch ex As Exception
            ' For a bad document XmlSerializer reports an outer error that names the line and
            ' position. Only that outer message reaches the dialog and exMessage, and the inner
            ' cause is dropped.
            MessageBox.Show("Xml Read " & ex.Message)
            exMessage = ex.Message
            Return Nothing
        Finally
            ' Releases the file handle on success and failure alike, so the same file can be
            ' reopened or overwritten right afterwards. Close errors are swallowed.
            Try
                If Not fStream Is Nothing Then
                    fStream.Close()
                    fStream = Nothing
                End If
                serializer = Nothing
            Catch ex As Exception

            End Try
        End Try

    End Function

End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=False)> _
Partial Public Class [RETURN]

    Private hEADERDATAField As HEADERDATA

    ''' <summary>
    ''' When this is Nothing the TAXABLE-SERVICES wrapper is left out. An empty array writes an
    ''' empty wrapper. On read, an absent wrapper leaves Nothing and an empty one gives a
    ''' zero-length array, so callers should test for both.
    ''' </summary>
    Private tAXABLESERVICESField() As TAXABLESERVICE

    Private aDVANCEPAYMENTField As ADVANCEPAYMENT

    Private pAIDSERVICEField As PAIDSERVICE

    Private cHALLANSERVICEField As CHALLANSERVICE

    ''' <summary>
    ''' A plain string element. Nothing omits it, and an empty string writes an empty element, so
    ''' the two cases produce different XML.
    ''' </summary>
    Private sTPAYABLENOTPAIDField As String

    Private cENVATField As CENVAT

    Private dISTRIBUTORField As DISTRIBUTOR

    ''' <summary>
    ''' A Decimal has no Specified companion, so the ToolVer attribute is always written, as 0 when
    ''' it was never set.
    ''' </summary>
    Private toolVerField As Decimal

    ''' <summary>
    ''' Like ToolVer, ReturnType has no Specified switch, so the attribute is always emitted, with
    ''' the type's default value when nothing was assigned.
    ''' </summary>
    Private returnTypeField As RETURNReturnType

    <System.Xml.Serialization.XmlElementAttribute("HEADER-DATA")> _
    Public Property HEADERDATA() As HEADERDATA
        Get
            Return Me.hEADERDATAField
        End Get
        Set(ByVal value As HEADERDATA)
            Me.hEADERDATAField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("TAXABLE-SERVICES"), _
     System.Xml.Serialization.XmlArrayItemAttribute("TAXABLE-SERVICE", IsNullable:=False)> _
    Public Property TAXABLESERVICES() As TAXABLESERVICE()
        Get
            Return Me.tAXABLESERVICESField
        End Get
        Set(ByVal value As TAXABLESERVICE())
            Me.tAXABLESERVICESField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("ADVANCE-PAYMENT")> _
    Public Property ADVANCEPAYMENT() As ADVANCEPAYMENT
        Get
            Return Me.aDVANCEPAYMENTField
        End Get
        Set(ByVal value As ADVANCEPAYMENT)
            Me.aDVANCEPAYMENTField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("PAID-SERVICE")> _
    Public Property PAIDSERVICE() As PAIDSERVICE
        Get
            Return Me.pAIDSERVICEField
        End Get
        Set(ByVal value As PAIDSERVICE)
            Me.pAIDSERVICEField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("CHALLAN-SERVICE")> _
   Public Property CHALLANSERVICE() As CHALLANSERVICE
        Get
            Return Me.cHALLANSERVICEField
        End Get
        Set(ByVal value As CHALLANSERVICE)
            Me.cHALLANSERVICEField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("ST-PAYABLE-NOT-PAID")> _
    Public Property STPAYABLENOTPAID() As String
        Get
            Return Me.sTPAYABLENOTPAIDField
        End Get
        Set(ByVal value As String)
            Me.sTPAYABLENOTPAIDField = value
        End Set
    End Property

    ''' <summary>
    ''' With no XmlElement attribute the element name is the property name, so renaming CENVAT or
    ''' DISTRIBUTOR changes the XML that is read and written.
    ''' </summary>
    Public Property CENVAT() As CENVAT
        Get
            Return Me.cENVATField
        End Get
        Set(ByVal value As CENVAT)
            Me.cENVATField = value
        End Set
    End Property

    Public Property DISTRIBUTOR() As DISTRIBUTOR
        Get
            Return Me.dISTRIBUTORField
        End Get
        Set(ByVal value As DISTRIBUTOR)
            Me.dISTRIBUTORField = value
        End Set
    End Property

    ''' <summary>
    ''' Written as an attribute of the RETURN element, not as a child element.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property ToolVer() As Decimal
        Get
            Return Me.toolVerField
        End Get
        Set(ByVal value As Decimal)
            Me.toolVerField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property ReturnType() As RETURNReturnType
        Get
            Return Me.returnTypeField
        End Get
        Set(ByVal value As RETURNReturnType)
            Me.returnTypeField = value
        End Set
    End Property
End Class


<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("HEADER-DATA", [Namespace]:="", IsNullable:=False)> _
Partial Public Class HEADERDATA

    Private oRIGINALRETINDField As ORIGINALRETIND

    Private rEVISEDRETINDField As REVISEDRETIND

    ''' <summary>
    ''' Kept as text. No format or length check happens here, so whatever is assigned is written
    ''' unchanged.
    ''' </summary>
    Private sTCNUMBERField As String

    Private aSSESSEENAMEField As String

    Private fINANCIALYEARField As FINANCIALYEAR

    Private rETURNPERIODField As RETURNPERIOD

    Private lARGETAXPAYERField As LARGETAXPAYER

    ''' <summary>
    ''' LTU-CITY is independent of LARGE-TAXPAYER in this code; nothing here requires one when the
    ''' other is set.
    ''' </summary>
    Private lTUCITYField As String

    Private pREMISESCODEField As String

    Private aSSESSEECONSTITUTIONField As T_ASSESSEECONSTITUTION

    <System.Xml.Serialization.XmlElementAttribute("ORIGINAL-RET-IND")> _
    Public Property ORIGINALRETIND() As ORIGINALRETIND
        Get
            Return Me.oRIGINALRETINDField
        End Get
        Set(ByVal value As ORIGINALRETIND)
            Me.oRIGINALRETINDField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("REVISED-RET-IND")> _
    Public Property REVISEDRETIND() As REVISEDRETIND
        Get
            Return Me.rEVISEDRETINDField
        End Get
        Set(ByVal value As REVISEDRETIND)
            Me.rEVISEDRETINDField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("STC-NUMBER")> _
    Public Property STCNUMBER() As String
        Get
            Return Me.sTCNUMBERField
        End Get
        Set(ByVal value As String)
            Me.sTCNUMBERField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("ASSESSEE-NAME")> _
    Public Property ASSESSEENAME() As String
        Get
            Return Me.aSSESSEENAMEField
        End Get
        Set(ByVal value As String)
            Me.aSSESSEENAMEField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("FINANCIAL-YEAR")> _
    Public Property FINANCIALYEAR() As FINANCIALYEAR
        Get
            Return Me.fINANCIALYEARField
        End Get
        Set(ByVal value As FINANCIALYEAR)
            Me.fINANCIALYEARField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("RETURN-PERIOD")> _
    Public Property RETURNPERIOD() As RETURNPERIOD
        Get
            Return Me.rETURNPERIODField
        End Get
        Set(ByVal value As RETURNPERIOD)
            Me.rETURNPERIODField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("LARGE-TAXPAYER")> _
    Public Property LARGETAXPAYER() As LARGETAXPAYER
        Get
            Return Me.lARGETAXPAYERField
        End Get
        Set(ByVal value As LARGETAXPAYER)
            Me.lARGETAXPAYERField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("LTU-CITY")> _
    Public Property LTUCITY() As String
        Get
            Return Me.lTUCITYField
        End Get
        Set(ByVal value As String)
            Me.lTUCITYField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("PREMISES-CODE")> _
    Public Property PREMISESCODE() As String
        Get
            Return Me.pREMISESCODEField
        End Get
        Set(ByVal value As String)
            Me.pREMISESCODEField = value
        End Set
    End Property
    ''' <summary>
    ''' The XML name ASSESSEE-CONSTITUTION comes from this attribute. The accessors use the field
    ''' without Me, which behaves the same as the other properties.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ASSESSEE-CONSTITUTION")> _
    Public Property ASSESSEECONSTITUTION() As T_ASSESSEECONSTITUTION
        Get
            Return aSSESSEECONSTITUTIONField
        End Get
        Set(ByVal value As T_ASSESSEECONSTITUTION)
            aSSESSEECONSTITUTIONField = value
        End Set
    End Property
End Class
