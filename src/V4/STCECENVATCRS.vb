' Describes the ST-CE-CENVAT-CRS section in the same shape as the two cess classes. The wrapped
' lists OP-BAL-CENVAT-CRS, INPUT-SERVICE-CRS, DITRIBUTED-CREDITS and
' CREDIT-NOT-ELIGIBLE-DISTRIBUTIONS hold T_GENERAL_DATA_TWO, followed by CLOSING-BALANCES of
' T_GENERAL_DATA_FOUR. DISTRIBUTOR holds this class as its first section, and XmlSerializer turns
' each property into a wrapper element with repeated items inside.
Namespace V4
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("ST-CE-CENVAT-CRS", Namespace:="", IsNullable:=false)>  _
Partial Public Class STCECENVATCRS
    
    Private oPBALCENVATCRSField() As T_GENERAL_DATA_TWO
    
    Private iNPUTSERVICECRSField() As T_GENERAL_DATA_TWO
    
    ''' <summary>
    ''' Element names must match exactly on read, so incoming XML has to use DITRIBUTED-CREDITS and
    ''' DITRIBUTED-CREDIT as spelled here. Any other name leaves this field unset.
    ''' </summary>
    Private dITRIBUTEDCREDITSField() As T_GENERAL_DATA_TWO
    
    Private cREDITNOTELIGIBLEDISTRIBUTIONSField() As T_GENERAL_DATA_TWO
    
    ''' <summary>
    ''' Unlike in the cess classes, the closing list here is named plain CLOSING-BALANCES, with no
    ''' prefix.
    ''' </summary>
    Private cLOSINGBALANCESField() As T_GENERAL_DATA_FOUR
    
    ''' <summary>
    ''' Items use XmlArrayItem with IsNullable false. For example, an array of two entries whose
    ''' second entry is Nothing writes a wrapper containing one OP-BAL-CENVAT-CR.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("OP-BAL-CENVAT-CRS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("OP-BAL-CENVAT-CR", IsNullable:=false)>  _
    Public Property OPBALCENVATCRS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.oPBALCENVATCRSField
        End Get
        Set
            Me.oPBALCENVATCRSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("INPUT-SERVICE-CRS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("INPUT-SERVICE-CR", IsNullable:=false)>  _
    Public Property INPUTSERVICECRS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.iNPUTSERVICECRSField
        End Get
        Set
            Me.iNPUTSERVICECRSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("DITRIBUTED-CREDITS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("DITRIBUTED-CREDIT", IsNullable:=false)>  _
    Public Property DITRIBUTEDCREDITS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.dITRIBUTEDCREDITSField
        End Get
        Set
            Me.dITRIBUTEDCREDITSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("CREDIT-NOT-ELIGIBLE-DISTRIBUTIONS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("CREDIT-NOT-ELIGIBLE-DISTRIBUTION", IsNullable:=false)>  _
    Public Property CREDITNOTELIGIBLEDISTRIBUTIONS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.cREDITNOTELIGIBLEDISTRIBUTIONSField
        End Get
        Set
            Me.cREDITNOTELIGIBLEDISTRIBUTIONSField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The getter returns the stored array rather than a copy, so changing an entry after reading
    ''' it changes the object that will be written.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("CLOSING-BALANCES"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("CLOSING-BALANCE", IsNullable:=false)>  _
    Public Property CLOSINGBALANCES() As T_GENERAL_DATA_FOUR()
        Get
            Return Me.cLOSINGBALANCESField
        End Get
        Set
            Me.cLOSINGBALANCESField = value
        End Set
    End Property
    
End Class
End Namespace
