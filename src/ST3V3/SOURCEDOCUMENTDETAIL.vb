' Maps one SOURCE-DOCUMENT-DETAIL element to an object holding a payment type, a MONTH_QUARTER
' value and three text fields, so it can be read and written through XmlSerializer. The accessors
' only store and return values.
Imports System.Xml.Serialization

Namespace ST3V3
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("SOURCE-DOCUMENT-DETAIL", [Namespace]:="", IsNullable:=false)>  _
Public Class SOURCEDOCUMENTDETAIL
    
    Private dESCPAYMENTTYPEField As T_PAYMENT_TYPE
    
    ''' <summary>
    ''' A property without an XmlElement attribute uses its own name as the element name, so this
    ''' one becomes MONTH_QUARTER, and DATE and AMOUNT below keep their names as written.
    ''' </summary>
    Private mONTH_QUARTERField As MONTH_QUARTER
    
    Private cHALLANNO_PERIODField As String
    
    Private dATEField As String
    
    Private aMOUNTField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("DESC-PAYMENT-TYPE")>  _
    Public Property DESCPAYMENTTYPE() As T_PAYMENT_TYPE
        Get
            Return Me.dESCPAYMENTTYPEField
        End Get
        Set
            Me.dESCPAYMENTTYPEField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MONTH_QUARTER() As MONTH_QUARTER
        Get
            Return Me.mONTH_QUARTERField
        End Get
        Set
            Me.mONTH_QUARTERField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("CHALLAN-NO_PERIOD")>  _
    Public Property CHALLANNO_PERIOD() As String
        Get
            Return Me.cHALLANNO_PERIODField
        End Get
        Set
            Me.cHALLANNO_PERIODField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property [DATE]() As String
        Get
            ' The brackets let the keyword Date serve as a property name. The date and amount are
            ' plain strings, so no format or range is checked on read or write.
            Return Me.dATEField
        End Get
        Set
            Me.dATEField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property AMOUNT() As String
        Get
            Return Me.aMOUNTField
        End Get
        Set
            Me.aMOUNTField = value
        End Set
    End Property
End Class
End Namespace
