' Maps an XML document with an ACES root element onto plain property classes that XmlSerializer
' reads and writes, and saves or loads that document as a file. ACES holds a RETURN, and RETURN
' holds a header, an array of taxable services and several other sections. Each class here only
' stores values. Its attributes fix whether a member becomes an element, an attribute or text, and
' under which name. ACES.Serialize writes a caller-supplied ACES to a path and the shared
' ACES.Deserialize reads one back. Neither method throws: both report the outcome through a ByRef
' message and a message box.
Imports System.Xml.Serialization
Imports System.IO

Namespace V6

''' <summary>
''' An element whose text content is Value, with two optional attributes. XmlRoot here only takes
''' effect when this type is serialized on its own. Inside ABTMTAMTCLAIMEDS the name comes from that
''' property's XmlElement instead.
''' </summary>
<Serializable(), _
    System.Diagnostics.DebuggerStepThroughAttribute(), _
    System.Xml.Serialization.XmlRootAttribute("ABTMT-AMT-CLAIMED", Namespace:="", IsNullable:=False), _
    System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
    System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class T_GENERAL_DATA_PAYABLE
    <XmlAttributeAttribute()> _
    Public Property Duration() As T_GENERAL_DATA_PAYABLEDuration
        Get
            Return durationField
        End Get
        Set(value As T_GENERAL_DATA_PAYABLEDuration)
            durationField = value
        End Set
    End Property
    Private durationField As T_GENERAL_DATA_PAYABLEDuration

    ''' <summary>
    ''' XmlSerializer's companion-flag pattern: Duration is written only while this is True, and on
    ''' reading it is set to True when the attribute is present. A caller that assigns Duration must
    ''' also set this, or the attribute is dropped on save.
    ''' </summary>
    <XmlIgnoreAttribute()> _
    Public Property DurationSpecified() As Boolean
        Get
            Return durationFieldSpecified
        End Get
        Set(value As Boolean)
            durationFieldSpecified = value
        End Set
    End Property
    Private durationFieldSpecified As Boolean

    <XmlAttributeAttribute()> _
    Public Property Description() As T_GENERAL_DATA_PAYABLEDescription
        Get
            Return descriptionField
        End Get
        Set(value As T_GENERAL_DATA_PAYABLEDescription)
            descriptionField = value
        End Set
    End Property
    Private descriptionField As T_GENERAL_DATA_PAYABLEDescription

    ''' <summary>
    ''' Same pattern for Description: leave this False and the Description attribute is omitted
    ''' however Description is set.
    ''' </summary>
    <XmlIgnoreAttribute()> _
    Public Property DescriptionSpecified() As Boolean
        Get
            Return descriptionFieldSpecified
        End Get
        Set(value As Boolean)
            descriptionFieldSpecified = value
        End Set
    End Property
    Private descriptionFieldSpecified As Boolean

    ''' <summary>
    ''' XmlText puts this string between the tags, e.g. a Value of "X" with no flags set is written
    ''' as an ABTMT-AMT-CLAIMED element containing just X.
    ''' </summary>
    <XmlText()>
    Public Property Value() As String
        Get
            Return valueField
        End Get
        Set(value As String)
            valueField = value
        End Set
    End Property
    Private valueField As String
End Class

''' <summary>
''' A list container with no wrapper of its own below the root: the items sit directly inside the
''' ABTMT-AMT-CLAIMEDS element.
''' </summary>
<Serializable(), _
    System.ComponentModel.DesignerCategoryAttribute("code"), _
    System.Diagnostics.DebuggerStepThroughAttribute(), _
    System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
    System.Xml.Serialization.XmlRootAttribute("ABTMT-AMT-CLAIMEDS", Namespace:="", IsNullable:=False), _
    System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
Public Class ABTMTAMTCLAIMEDS
    ''' <summary>
    ''' XmlElement on an array writes one ABTMT-AMT-CLAIMED sibling per item, so three items give
    ''' three sibling elements. An array of Nothing writes none.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ABTMT-AMT-CLAIMED")> _
    Public Property ABTMTAMTCLAIMED() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aBTMTAMTCLAIMEDField
        End Get
        Set(value As T_GENERAL_DATA_PAYABLE())
            Me.aBTMTAMTCLAIMEDField = value
        End Set
    End Property
    Private aBTMTAMTCLAIMEDField() As T_GENERAL_DATA_PAYABLE
End Class


''' <summary>
''' Root of the document and the owner of file input and output. The root element name is the class
''' name, since XmlRoot gives none.
''' </summary>
<Serializable(), XmlTypeAttribute(AnonymousType:=True), _
    System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
    System.Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=False), _
    System.ComponentModel.DesignerCategoryAttribute("code"), _
    System.Diagnostics.DebuggerStepThroughAttribute()> _
Public Class ACES

    ''' <summary>
    ''' Brackets are needed because RETURN is a Visual Basic keyword. With no XmlElement name, the
    ''' element is also called RETURN.
    ''' </summary>
    Public Property [RETURN]() As [RETURN]
        Get
            Return Me.rETURNField
        End Get
        Set(value As [RETURN])
            Me.rETURNField = value
        End Set
    End Property
    Private rETURNField As [RETURN]

    ''' <summary>
    ''' Serializes Obj, not Me, so the instance this is called on is not what gets written. Returns
    ''' True with exMessage "Success", or False with the exception text.
    ''' </summary>
    Public Function Serialize(ByVal FileName As String, ByVal Obj As ACES, Optional ByRef exMessage As String = "") As Boolean
        Dim writer As System.Xml.Serialization.XmlSerializer = Nothing
        Dim file As StreamWriter = Nothing
        Try
            ' The serializer is built for ACES, so Obj's whole graph must consist of types this
            ' serializer can map.
            writer = New XmlSerializer(GetType(ACES))
            ' StreamWriter with a path creates the file or overwrites an existing one before any
            ' XML is written.
            file = New StreamWriter(FileName)
            writer.Serialize(file, Obj)
            ' Closing here flushes the buffered text before the method reports success. The
            ' Finally block then closes the same writer again.
            file.Close()
            exMessage = "Success"
            Return True
        Catch ex As Exception
            ' The two branches only change what the box shows. With a debugger attached it adds
            ' the method name and stack trace. The OK/Cancel choice is not read.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, " V6.ACES.Serialize ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show(" V6.Xml Save " + ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Failure is signalled only through the False result and exMessage. Callers must check
            ' one of them, as nothing is rethrown.
            exMessage = ex.Message : Return False
        Finally
            ' Runs on both paths, so the file handle is released even when writing fails part way.
            ' Errors while closing are swallowed so they cannot replace the result already chosen.
            Try
                If file IsNot Nothing Then
                    file.Close()
                    file = Nothing
                End If
                writer = Nothing
            Catch ex As Exception
            End Try
        End Try
    End Function

    ''' <summary>
    ''' Shared, so it can be called without an existing ACES. Returns the loaded graph with
    ''' exMessage "Success", or Nothing with the exception text.
    ''' </summary>
    Public Shared Function Deserialize(ByVal FileName As String, Optional ByRef exMessage As String = "") As ACES
        Dim Reader As XmlSerializer = Nothing
        Dim file As FileStream = Nothing
        Dim Result As ACES = Nothing
        Try
            Reader = New XmlSerializer(GetType(ACES))
            ' FileMode.Open throws if the file does not exist. The file is opened for reading
            ' only, so a read-only file loads; a locked file still fails here and ends in Catch.
            file = New FileStream(FileName, FileMode.Open, FileAccess.Read)
            ' XML whose root or structure does not match ACES makes Deserialize throw, which lands
            ' in Catch and yields Nothing.
            Result = CType(Reader.Deserialize(file), ACES)
            exMessage = "Success"
            Return Result
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, " V6.ACES.Deserialize ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show(" V6.Xml Read " + ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' A Nothing result is the only signal of failure besides exMessage, so callers must
            ' test for it before use.
            exMessage = ex.Message : Return Nothing
        Finally
            ' Releases the read handle whether loading succeeded or not. Any error from Close is
            ' ignored.
            Try
                If file IsNot Nothing Then
                    file.Close()
                    file = Nothing
                End If
                Reader = Nothing
            Catch ex As Exception
            End Try
        End Try
    End Function
End Class

''' <summary>
''' The body of the document: header, service lists, payment sections and two attributes on the
''' RETURN element itself.
''' </summary>
<Serializable(), _
System.Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=False), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
Public Class [RETURN]

    <System.Xml.Serialization.XmlElementAttribute("HEADER-DATA")> _
    Public Property HEADERDATA() As HEADERDATA
        Get
            Return Me.hEADERDATAField
        End Get
        Set(value As HEADERDATA)
            Me.hEADERDATAField = value
        End Set
    End Property
    Private hEADERDATAField As HEADERDATA

    ''' <summary>
    ''' XmlArray plus XmlArrayItem wraps the list. A TAXABLE-SERVICES element holds one
    ''' TAXABLE-SERVICE child per entry. IsNullable False means Nothing entries are left out rather
    ''' than written as nil elements.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("TAXABLE-SERVICES"), System.Xml.Serialization.XmlArrayItemAttribute("TAXABLE-SERVICE", IsNullable:=False)> _
    Public Property TAXABLESERVICES() As TAXABLESERVICE()
        Get
            Return Me.tAXABLESERVICESField
        End Get
        Set(value As TAXABLESERVICE())
            Me.tAXABLESERVICESField = value
        End Set
    End Property
    Private tAXABLESERVICESField() As TAXABLESERVICE

    <System.Xml.Serialization.XmlElementAttribute("ADVANCE-PAYMENT")> _
    Public Property ADVANCEPAYMENT() As ADVANCEPAYMENT
        Get
            Return Me.aDVANCEPAYMENTField
        End Get
        Set(value As ADVANCEPAYMENT)
            Me.aDVANCEPAYMENTField = value
        End Set
    End Property
    Private aDVANCEPAYMENTField As ADVANCEPAYMENT

    <System.Xml.Serialization.XmlElementAttribute("PAID-SERVICE")> _
    Public Property PAIDSERVICE() As PAIDSERVICE
        Get
            Return Me.pAIDSERVICEField
        End Get
        Set(value As PAIDSERVICE)
            Me.pAIDSERVICEField = value
        End Set
    End Property
    Private pAIDSERVICEField As PAIDSERVICE

    <System.Xml.Serialization.XmlElementAttribute("CHALLAN-SERVICE")> _
    Public Property CHALLANSERVICE() As CHALLANSERVICE
        Get
            Return Me.cHALLANSERVICEField
        End Get
        Set(value As CHALLANSERVICE)
            Me.cHALLANSERVICEField = value
        End Set
    End Property
    Private cHALLANSERVICEField As CHALLANSERVICE

    ''' <summary>
    ''' A plain string element. Left as Nothing, it is not written at all.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ST-PAYABLE-NOT-PAID")> _
    Public Property STPAYABLENOTPAID() As String
        Get
            Return Me.sTPAYABLENOTPAIDField
        End Get
        Set(value As String)
            Me.sTPAYABLENOTPAIDField = value
        End Set
    End Property
    Private sTPAYABLENOTPAIDField As String

    ''' <summary>
    ''' No XmlElement attribute, so CENVAT and DISTRIBUTOR below use their property names as element
    ''' names.
    ''' </summary>
    Public Property CENVAT() As CENVAT
        Get
            Return Me.cENVATField
        End Get
        Set(value As CENVAT)
            Me.cENVATField = value
        End Set
    End Property
    Private cENVATField As CENVAT

    Public Property DISTRIBUTOR() As DISTRIBUTOR
        Get
            Return Me.dISTRIBUTORField
        End Get
        Set(value As DISTRIBUTOR)
            Me.dISTRIBUTORField = value
        End Set
    End Property
    Private dISTRIBUTORField As DISTRIBUTOR


    ''' <summary>
    ''' A Decimal cannot be Nothing and has no Specified flag, so ToolVer is always written. An
    ''' unset value appears as ToolVer="0".
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property ToolVer() As Decimal
        Get
            Return Me.toolVerField
        End Get
        Set(value As Decimal)
            Me.toolVerField = value
        End Set
    End Property
    Private toolVerField As Decimal


    ''' <summary>
    ''' No ReturnTypeSpecified companion exists, so presence of this attribute is not under caller
    ''' control as Duration's is.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property ReturnType() As RETURNReturnType
        Get
            Return Me.returnTypeField
        End Get
        Set(value As RETURNReturnType)
            Me.returnTypeField = value
        End Set
    End Property
    Private returnTypeField As RETURNReturnType
End Class

''' <summary>
''' The header section. Each property maps to the element named in its attribute, so renaming a
''' property leaves the XML unchanged.
''' </summary>
<Serializable(), _
System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
System.Xml.Serialization.XmlRootAttribute("HEADER-DATA", Namespace:="", IsNullable:=False), _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class HEADERDATA

    <System.Xml.Serialization.XmlElementAttribute("ORIGINAL-RET-IND")> _
    Public Property ORIGINALRETIND() As ORIGINALRETIND
        Get
            Return Me.oRIGINALRETINDField
        End Get
        Set(value As ORIGINALRETIND)
            Me.oRIGINALRETINDField = value
        End Set
    End Property
    Private oRIGINALRETINDField As ORIGINALRETIND

    <System.Xml.Serialization.XmlElementAttribute("REVISED-RET-IND")> _
    Public Property REVISEDRETIND() As REVISEDRETIND
        Get
            Return Me.rEVISEDRETINDField
        End Get
        Set(value As REVISEDRETIND)
            Me.rEVISEDRETINDField = value
        End Set
    End Property
    Private rEVISEDRETINDField As REVISEDRETIND

    <System.Xml.Serialization.XmlElementAttribute("STC-NUMBER")> _
    Public Property STCNUMBER() As String
        Get
            Return Me.sTCNUMBERField
        End Get
        Set(value As String)
            Me.sTCNUMBERField = value
        End Set
    End Property
    Private sTCNUMBERField As String

    <System.Xml.Serialization.XmlElementAttribute("ASSESSEE-NAME")> _
    Public Property ASSESSEENAME() As String
        Get
            Return Me.aSSESSEENAMEField
        End Get
        Set(value As String)
            Me.aSSESSEENAMEField = value
        End Set
    End Property
    Private aSSESSEENAMEField As String

    <System.Xml.Serialization.XmlElementAttribute("FINANCIAL-YEAR")> _
    Public Property FINANCIALYEAR() As FINANCIALYEAR
        Get
            Return Me.fINANCIALYEARField
        End Get
        Set(value As FINANCIALYEAR)
            Me.fINANCIALYEARField = value
        End Set
    End Property
    Private fINANCIALYEARField As FINANCIALYEAR

    <System.Xml.Serialization.XmlElementAttribute("RETURN-PERIOD")> _
    Public Property RETURNPERIOD() As RETURNPERIOD
        Get
            Return Me.rETURNPERIODField
        End Get
        Set(value As RETURNPERIOD)
            Me.rETURNPERIODField = value
        End Set
    End Property
    Private rETURNPERIODField As RETURNPERIOD

    <System.Xml.Serialization.XmlElementAttribute("LARGE-TAXPAYER")> _
    Public Property LARGETAXPAYER() As LARGETAXPAYER
        Get
            Return Me.lARGETAXPAYERField
        End Get
        Set(value As LARGETAXPAYER)
            Me.lARGETAXPAYERField = value
        End Set
    End Property
    Private lARGETAXPAYERField As LARGETAXPAYER

    <System.Xml.Serialization.XmlElementAttribute("LTU-CITY")> _
    Public Property LTUCITY() As String
        Get
            Return Me.lTUCITYField
        End Get
        Set(value As String)
            Me.lTUCITYField = value
        End Set
    End Property
    Private lTUCITYField As String

    ''' <summary>
    ''' The element name must stay exactly "QUATERLY-RET-IND" as spelled, because reading matches
    ''' names literally and a differently spelled element would be skipped.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("QUATERLY-RET-IND")> _
    Public Property QUATERLYRETIND() As AT_BOOLEAN_YN
        Get
            Return Me.qUATERLYRETINDField
        End Get
        Set(value As AT_BOOLEAN_YN)
            Me.qUATERLYRETINDField = value
        End Set
    End Property
    Private qUATERLYRETINDField As AT_BOOLEAN_YN

    <System.Xml.Serialization.XmlElementAttribute("PREMISES-CODE")> _
    Public Property PREMISESCODE() As String
        Get
            Return Me.pREMISESCODEField
        End Get
        Set(value As String)
            Me.pREMISESCODEField = value
        End Set
    End Property
    Private pREMISESCODEField As String

    <System.Xml.Serialization.XmlElementAttribute("ASSESSEE-CONSTITUTION")> _
    Public Property ASSESSEECONSTITUTION() As T_ASSESSEECONSTITUTION
        Get
            Return Me.aSSESSEECONSTITUTIONField
        End Get
        Set(value As T_ASSESSEECONSTITUTION)
            Me.aSSESSEECONSTITUTIONField = value
        End Set
    End Property
    Private aSSESSEECONSTITUTIONField As T_ASSESSEECONSTITUTION
End Class


''' <summary>
''' Wraps a single string so it can appear as an element with only text content.
''' </summary>
<Serializable(), _
System.Xml.Serialization.XmlRootAttribute("FINANCIAL-YEAR", Namespace:="", IsNullable:=False), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
Public Class FINANCIALYEAR

    Private valueField As String

    ''' <summary>
    ''' XmlText makes Value the element's content, e.g. Value "X" is written as a FINANCIAL-YEAR
    ''' element containing X.
    ''' </summary>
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

''' <summary>
''' Same text-only wrapper as FINANCIALYEAR, but the content is an ST_RETURNPERIOD written as the
''' element's text.
''' </summary>
<Serializable(), _
System.Xml.Serialization.XmlRootAttribute("RETURN-PERIOD", Namespace:="", IsNullable:=False), _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Diagnostics.DebuggerStepThroughAttribute()> _
Public Class RETURNPERIOD

    Private valueField As ST_RETURNPERIOD

    <System.Xml.Serialization.XmlTextAttribute()> _
    Public Property Value() As ST_RETURNPERIOD
        Get
            Return Me.valueField
        End Get
        Set(value As ST_RETURNPERIOD)
            Me.valueField = value
        End Set
    End Property
End Class

''' <summary>
''' One entry of the TAXABLE-SERVICES list: a PAYABLE-SERVICE child element plus an attribute on the
''' entry itself.
''' </summary>
<Serializable(), _
    System.Diagnostics.DebuggerStepThroughAttribute(), _
    System.ComponentModel.DesignerCategoryAttribute("code"), _
    System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
    System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
    System.Xml.Serialization.XmlRootAttribute("TAXABLE-SERVICE", Namespace:="", IsNullable:=False)> _
Public Class TAXABLESERVICE

    <System.Xml.Serialization.XmlElementAttribute("PAYABLE-SERVICE")> _
    Public Property PAYABLESERVICE() As PAYABLESERVICE
        Get
            Return Me.pAYABLESERVICEField
        End Get
        Set(value As PAYABLESERVICE)
            Me.pAYABLESERVICEField = value
        End Set
    End Property
    Private pAYABLESERVICEField As PAYABLESERVICE

    ''' <summary>
    ''' Written as an attribute of TAXABLE-SERVICE, and omitted when Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property ServiceProvided() As String
        Get
            Return Me.serviceProvidedField
        End Get
        Set(value As String)
            Me.serviceProvidedField = value
        End Set
    End Property
    Private serviceProvidedField As String
End Class

End Namespace
