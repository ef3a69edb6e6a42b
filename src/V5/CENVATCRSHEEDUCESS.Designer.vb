Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

Namespace V5
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.Xml.Serialization.XmlRootAttribute("CENVAT-CR-SHE-EDU-CESS", [Namespace]:="", IsNullable:=false)>  _
    Partial Public Class CENVATCRSHEEDUCESS
        Inherits Object
        
        Private sHECOPENINGBALANCESField() As T_GENERAL_DATA_TWO
        
        Private sHECCREDITTAKENONField As SHECCREDITTAKENON
        
        Private sHECCREDITUTILIZEDField As SHECCREDITUTILIZED
        
        Private sHECCENVATCLOBALSField() As T_GENERAL_DATA_FOUR
        
        <System.Xml.Serialization.XmlArrayAttribute("SHEC-OPENING-BALANCES", Order:=0), _
         System.Xml.Serialization.XmlArrayItemAttribute("SHEC-OPENING-BALANCE", IsNullable:=False)> _
        Public Property SHECOPENINGBALANCES() As T_GENERAL_DATA_TWO()
            Get
                Return Me.sHECOPENINGBALANCESField
            End Get
            Set(value As T_GENERAL_DATA_TWO())
                Me.sHECOPENINGBALANCESField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElement("SHEC-CREDIT-TAKEN-ON", Order:=1)> _
        Public Property SHECCREDITTAKENON() As SHECCREDITTAKENON
            Get
                Return Me.sHECCREDITTAKENONField
            End Get
            Set(value As SHECCREDITTAKENON)
                Me.sHECCREDITTAKENONField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElement("SHEC-CREDIT-UTILIZED", Order:=2)> _
        Public Property SHECCREDITUTILIZED() As SHECCREDITUTILIZED
            Get
                Return Me.sHECCREDITUTILIZEDField
            End Get
            Set(value As SHECCREDITUTILIZED)
                Me.sHECCREDITUTILIZEDField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayAttribute("SHEC-CENVAT-CLO-BALS", Order:=3), _
         System.Xml.Serialization.XmlArrayItemAttribute("SHEC-CENVAT-CLO-BAL", IsNullable:=False)> _
        Public Property SHECCENVATCLOBALS() As T_GENERAL_DATA_FOUR()
            Get
                Return Me.sHECCENVATCLOBALSField
            End Get
            Set(value As T_GENERAL_DATA_FOUR())
                Me.sHECCENVATCLOBALSField = value
            End Set
        End Property
    End Class
End Namespace
