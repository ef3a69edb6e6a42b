Option Strict Off
Option Explicit On

Namespace ST3V2

''' <summary>
''' Class required to determine the root element
''' </summary>
<Global.System.SerializableAttribute(),  _
Global.System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
Global.System.Xml.Serialization.XmlRootAttribute("ABTMT-AMT-CLAIMED", [Namespace]:="", IsNullable:=false),  _
Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
Global.System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class T_GENERAL_DATA_PAYABLE
    
    Private durationField As T_GENERAL_DATA_PAYABLEDuration
    
    Private durationFieldSpecified As Boolean
    
    Private descriptionField As T_GENERAL_DATA_PAYABLEDescription
    
    Private descriptionFieldSpecified As Boolean
    
    Private valueField As String
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Duration() As T_GENERAL_DATA_PAYABLEDuration
        Get
            Return Me.durationField
        End Get
        Set
            Me.durationField = value
        End Set
    End Property
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property DurationSpecified() As Boolean
        Get
            Return Me.durationFieldSpecified
        End Get
        Set
            Me.durationFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Description() As T_GENERAL_DATA_PAYABLEDescription
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
        End Set
    End Property
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property DescriptionSpecified() As Boolean
        Get
            Return Me.descriptionFieldSpecified
        End Get
        Set
            Me.descriptionFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlTextAttribute()>  _
    Public Property Value() As String
        Get
            Return Me.valueField
        End Get
        Set
            Me.valueField = value
        End Set
    End Property
End Class


<Global.System.SerializableAttribute(),  _
Global.System.Xml.Serialization.XmlRootAttribute("ABTMT-AMT-CLAIMEDS", [Namespace]:="", IsNullable:=false),  _
Global.System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
Global.System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ABTMTAMTCLAIMEDS
    
    Private aBTMTAMTCLAIMEDField() As T_GENERAL_DATA_PAYABLE
    
    '''<remarks/>
    <Global.System.Xml.Serialization.XmlElementAttribute("ABTMT-AMT-CLAIMED")>  _
    Public Property ABTMTAMTCLAIMED() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aBTMTAMTCLAIMEDField
        End Get
        Set
            Me.aBTMTAMTCLAIMEDField = value
        End Set
    End Property

End Class


End Namespace
