' Models the DISTRIBUTOR root element, whose name comes from the class name because XmlRoot gives
' none. It has four nested sections: the ST-CE, EDU-CESS and SHE-CESS CENVAT credit groups and the
' SELF-ASSESSMENT-MEMORANDUM. XmlSerializer descends through each property into its class, so
' reading or writing a DISTRIBUTOR covers the whole tree below it. A section left Nothing is not
' written.
Namespace V4
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=false)>  _
Public Partial Class DISTRIBUTOR
    
    ''' <summary>
    ''' Each field holds a single child object rather than an array, so at most one element per
    ''' section is written.
    ''' </summary>
    Private sTCECENVATCRSField As STCECENVATCRS
    
    Private eDUCESSCENVATCRSField As EDUCESSCENVATCRS
    
    Private sHECESSCENVATCRSField As SHECESSCENVATCRS
    
    Private sELFASSESSMENTMEMORANDUMField As SELFASSESSMENTMEMORANDUM
    
    ''' <summary>
    ''' In practice the sections are written in the order the properties are declared, with ST-CE
    ''' first and the memorandum last, so moving a property changes the output order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ST-CE-CENVAT-CRS")>  _
    Public Property STCECENVATCRS() As STCECENVATCRS
        Get
            Return Me.sTCECENVATCRSField
        End Get
        Set
            Me.sTCECENVATCRSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("EDU-CESS-CENVAT-CRS")>  _
    Public Property EDUCESSCENVATCRS() As EDUCESSCENVATCRS
        Get
            Return Me.eDUCESSCENVATCRSField
        End Get
        Set
            Me.eDUCESSCENVATCRSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("SHE-CESS-CENVAT-CRS")>  _
    Public Property SHECESSCENVATCRS() As SHECESSCENVATCRS
        Get
            Return Me.sHECESSCENVATCRSField
        End Get
        Set
            Me.sHECESSCENVATCRSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("SELF-ASSESSMENT-MEMORANDUM")>  _
    Public Property SELFASSESSMENTMEMORANDUM() As SELFASSESSMENTMEMORANDUM
        Get
            Return Me.sELFASSESSMENTMEMORANDUMField
        End Get
        Set
            Me.sELFASSESSMENTMEMORANDUMField = value
        End Set
    End Property
End Class

End Namespace
