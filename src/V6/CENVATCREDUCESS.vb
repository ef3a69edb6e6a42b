' Maps the CENVAT-CR-EDU-CESS element for XmlSerializer as four parts: an array of opening
' balances, one nested EDU-CREDIT-TAKEN-ON object, one nested EDU-CREDIT-UTILIZED object and an
' array of closing balances. The two arrays use named wrapper and item elements. The two objects
' are written as single child elements whose contents come from their own classes. The accessors
' only hand references in and out, so the caller or the deserializer builds the whole object
' graph.
Imports System.Xml.Serialization

Namespace V6
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("CENVAT-CR-EDU-CESS", Namespace:="", IsNullable:=False)> _
Partial Public Class CENVATCREDUCESS

    Private eDUOPENINGBALANCESField() As T_GENERAL_DATA_TWO

    ''' <summary>
    ''' This is a single nested object, not an array. When it is Nothing, XmlSerializer writes no
    ''' EDU-CREDIT-TAKEN-ON element at all.
    ''' </summary>
    Private eDUCREDITTAKENONField As EDUCREDITTAKENON

    Private eDUCREDITUTILIZEDField As EDUCREDITUTILIZED

    Private eDUCENVATCLOBALSField() As T_GENERAL_DATA_FOUR

    <System.Xml.Serialization.XmlArrayItemAttribute("EDU-OPENING-BALANCE", IsNullable:=False), _
     System.Xml.Serialization.XmlArrayAttribute("EDU-OPENING-BALANCES")> _
    Public Property EDUOPENINGBALANCES() As T_GENERAL_DATA_TWO()
        Get
            Return Me.eDUOPENINGBALANCESField
        End Get
        Set(value As T_GENERAL_DATA_TWO())
            Me.eDUOPENINGBALANCESField = value
        End Set
    End Property

    ''' <summary>
    ''' The element name here matches the root name declared on EDUCREDITTAKENON, so the nested
    ''' object gets the same tag whether it sits here or stands alone.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("EDU-CREDIT-TAKEN-ON")> _
    Public Property EDUCREDITTAKENON() As EDUCREDITTAKENON
        Get
            Return Me.eDUCREDITTAKENONField
        End Get
        Set(value As EDUCREDITTAKENON)
            Me.eDUCREDITTAKENONField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("EDU-CREDIT-UTILIZED")> _
    Public Property EDUCREDITUTILIZED() As EDUCREDITUTILIZED
        Get
            Return Me.eDUCREDITUTILIZEDField
        End Get
        Set(value As EDUCREDITUTILIZED)
            Me.eDUCREDITUTILIZEDField = value
        End Set
    End Property

    ''' <summary>
    ''' The closing balances are T_GENERAL_DATA_FOUR items, so each EDU-CENVAT-CLO-BAL can carry a
    ''' Duration attribute that the opening balances cannot.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("EDU-CENVAT-CLO-BALS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("EDU-CENVAT-CLO-BAL", IsNullable:=False)> _
    Public Property EDUCENVATCLOBALS() As T_GENERAL_DATA_FOUR()
        Get
            Return Me.eDUCENVATCLOBALSField
        End Get
        Set(value As T_GENERAL_DATA_FOUR())
            Me.eDUCENVATCLOBALSField = value
        End Set
    End Property
End Class
End Namespace
