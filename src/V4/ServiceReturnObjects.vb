' Maps a tax-return XML document onto classes that XmlSerializer can read and write, and provides
' routines that load and save it as a file. ACES is the document root and holds one RETURN. RETURN
' holds the header block, an array of taxable services and further optional sections, so a whole
' return is loaded or saved by passing one ACES object through ACES.Deserialize or ACES.Serialize.
' The attributes on each property set the exact element and attribute names, including the
' hyphenated ones, so these class shapes must stay in step with the XML files they read. The ST3V3
' namespace at the end adds wrapper classes that each hold one list of repeated elements.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

Imports EvsaTia.ST3V3

Namespace V4

    '''<remarks/>
    <GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     SerializableAttribute(), _
     DebuggerStepThroughAttribute(), _
     DesignerCategoryAttribute("code"), _
     XmlTypeAttribute(AnonymousType:=True), _
     XmlRootAttribute(Namespace:="", IsNullable:=False)> _
    Public Class ACES

        ''' <summary>
        ''' Backing field for the single RETURN child. It stays Nothing until it is set or filled by
        ''' Deserialize, and a Nothing value is left out of the written XML instead of being written
        ''' as an empty element.
        ''' </summary>
        Dim _RETURN As EvsaTia.V4.RETURN
        ''' <summary>
        ''' The square brackets let the keyword Return serve as a property name. With no XmlElement
        ''' attribute, the child element takes the property's name, RETURN, which is also the
        ''' default root name of the RETURN class.
        ''' </summary>
        Public Property [RETURN]() As EvsaTia.V4.RETURN
            Get
                Return Me._RETURN
            End Get
            Set(ByVal value As EvsaTia.V4.RETURN)
                Me._RETURN = value
            End Set
        End Property

        ''' <summary>
        ''' Writes Obj, not the instance the method is called on, to FileName as XML, and returns
        ''' True on success. Any exception, whether from building the serializer, opening the file
        ''' or writing, is caught. In that case a message box shows the error, exMessage receives
        ''' the exception text, and the result is False. On success exMessage becomes "Success".
        ''' When the caller omits exMessage, that text is simply discarded.
        ''' </summary>
        Function Serialize(ByVal FileName As String, ByVal Obj As ACES, Optional ByRef exMessage As String = "") As Boolean
            ' Both objects are declared outside the Try so that the Finally block can reach them,
            ' whichever path is taken.
            Dim ser As System.Xml.Serialization.XmlSerializer = Nothing
            Dim writer As System.IO.StreamWriter = Nothing

            Try
                ' The serializer is built for ACES, so Obj is written under an ACES root element
                ' with no namespace. Building it reflects over every class reachable from ACES and
                ' throws here if any mapping attribute is inconsistent, and that exception is
                ' reported like any other failure.
                ser = New System.Xml.Serialization.XmlSerializer(GetType(ACES))
                ' Given only a path, StreamWriter creates the file or replaces an existing one and
                ' writes UTF-8 text. Any earlier file at this path is overwritten as soon as the
                ' writer opens.
                writer = New System.IO.StreamWriter(FileName)
                ser.Serialize(writer, Obj)
                ' Closing here flushes the buffered text to disk before success is reported. The
                ' Finally block closes it again, which has no effect on a StreamWriter that is
                ' already closed.
                writer.Close()
                exMessage = "Success"
                Return True
            Catch ex As Exception
                ' The message box is modal, so the call does not return until the user dismisses
                ' it.
                MessageBox.Show("Xml Save " + ex.Message)
                exMessage = ex.Message
                Return False
            Finally
                ' This cleanup runs on both the success path and the failure path. Its own Try
                ' swallows any exception from Close, so the True or False chosen above is what the
                ' caller receives.
                Try
                    If Not writer Is Nothing Then
                        writer.Close()
                        writer = Nothing
                    End If
                    ' Clearing these references only drops them for the garbage collector; it has
                    ' no effect on the file that was written.
                    ser = Nothing
                Catch ex As Exception

                End Try
            End Try
        End Function

        ''' <summary>
        ''' Shared, so it is called on the class rather than on an instance. It reads FileName and
        ''' returns the ACES the file contains, or Nothing if the file cannot be opened or its
        ''' content does not map onto ACES. As in Serialize, a failure shows a message box and puts
        ''' the exception text into exMessage, while success sets exMessage to "Success". Callers
        ''' need to test the result for Nothing before using it.
        ''' </summary>
        Shared Function Deserialize(ByVal FileName As String, Optional ByRef exMessage As String = "") As ACES
            Dim ser As System.Xml.Serialization.XmlSerializer = Nothing
            ' The raw FileStream is passed straight to XmlSerializer, which then detects the text
            ' encoding from the XML declaration or byte order mark.
            Dim reader As System.IO.FileStream = Nothing
            ' p stays Nothing unless deserialization completes.
            Dim p As ACES = Nothing

            Try
                ' The serializer expects a root element named ACES with no namespace. Any other
                ' root makes Deserialize throw, and that exception is handled by the Catch below.
                ser = New System.Xml.Serialization.XmlSerializer(GetType(ACES))
                ' The FileStream asks for read access only and lets other readers share the
                ' file, so a read-only file or one already open for reading can still be loaded.
                ' FileMode.Open throws when the file does not exist instead of creating it.
                reader = New System.IO.FileStream(FileName, System.IO.FileMode.Open, System.IO.FileAccess.Read, System.IO.FileShare.Read)
                ' Deserialize returns Object, and storing it in the ACES variable relies on
                ' implicit conversion. Elements and attributes the classes do not map are skipped.
                ' Mapped elements that are absent leave their properties at Nothing or at their
                ' type's default value.
                p = ser.Deserialize(reader)
                exMessage = "Success"
                ' The Finally block still runs before the caller receives p, so the file is
                ' already closed by then.
                Return p
            Catch ex As Exception
                MessageBox.Show("Xml Read " + ex.Message)
                exMessage = ex.Message
                Return Nothing
            Finally
                ' Closes the stream whether reading succeeded or failed, which releases the file
                ' handle. Errors raised while closing are swallowed, so they cannot replace the
                ' value being returned.
                Try
                    If Not reader Is Nothing Then
                        reader.Close()
                        reader = Nothing
                    End If
                    ser = Nothing
                Catch ex As Exception

                End Try
            End Try
        End Function

    End Class

    '''<remarks/>
    <GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     SerializableAttribute(),  _
     DebuggerStepThroughAttribute(),  _
     DesignerCategoryAttribute("code"),  _
     XmlTypeAttribute(AnonymousType:=True),  _
     XmlRootAttribute(Namespace:="", IsNullable:=False)>  _
    Public Class [RETURN]

        ''' <summary>
        ''' Each field backs one part of the RETURN element. Reference-typed fields start as Nothing
        ''' and are omitted when written. The ToolVer and ReturnType fields are value types, so they
        ''' are always written.
        ''' </summary>
        Dim _HEADERDATA As EvsaTia.V4.HEADERDATA

        ''' <summary>
        ''' Nothing and an empty array are written differently. Nothing omits TAXABLE-SERVICES
        ''' entirely, while an empty array writes it as an empty element.
        ''' </summary>
        Dim _TAXABLESERVICES As EvsaTia.V4.TAXABLESERVICE()

        ''' <summary>
        ''' ADVANCE-PAYMENT, PAID-SERVICE and CHALLAN-SERVICE are single optional sections. Each
        ''' stays Nothing after loading unless the file contained the matching element.
        ''' </summary>
        Dim _ADVANCEPAYMENT As EvsaTia.V4.ADVANCEPAYMENT

        Dim _PAIDSERVICE As EvsaTia.V4.PAIDSERVICE

        Dim _CHALLANSERVICE As EvsaTia.V4.CHALLANSERVICE

        ''' <summary>
        ''' Kept as raw text, so whatever string the XML holds passes through without parsing or
        ''' checking.
        ''' </summary>
        Dim _STPAYABLENOTPAID As String

        Dim _CENVAT As EvsaTia.V4.CENVAT

        Dim _DISTRIBUTOR As EvsaTia.V4.DISTRIBUTOR

        ''' <summary>
        ''' A Decimal attribute is written in culture-independent form. For example, 1.5 is written
        ''' as ToolVer="1.5" whatever the machine's regional settings.
        ''' </summary>
        Dim _ToolVer As [Decimal]

        ''' <summary>
        ''' Enum attribute. On load, its text must match a member of the enum, otherwise Deserialize
        ''' throws and the whole document fails to load.
        ''' </summary>
        Dim _ReturnType As EvsaTia.V4.RETURNReturnType


        '''<remarks/>
        <XmlElementAttribute("HEADER-DATA")> _
        Public Property HEADERDATA() As EvsaTia.V4.HEADERDATA
            Get
                Return Me._HEADERDATA
            End Get
            Set(ByVal value As EvsaTia.V4.HEADERDATA)
                Me._HEADERDATA = value
            End Set
        End Property

        '''<remarks/>
        <XmlArrayAttribute("TAXABLE-SERVICES"), _
         XmlArrayItemAttribute("TAXABLE-SERVICE", IsNullable:=False)> _
        Public Property TAXABLESERVICES() As EvsaTia.V4.TAXABLESERVICE()
            Get
                Return Me._TAXABLESERVICES
            End Get
            Set(ByVal value As EvsaTia.V4.TAXABLESERVICE())
                ' The array reference is stored as given, so later changes to the caller's array
                ' also appear in this RETURN.
                Me._TAXABLESERVICES = value
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute("ADVANCE-PAYMENT")> _
        Public Property ADVANCEPAYMENT() As EvsaTia.V4.ADVANCEPAYMENT
            Get
                Return Me._ADVANCEPAYMENT
            End Get
            Set(ByVal value As EvsaTia.V4.ADVANCEPAYMENT)
                Me._ADVANCEPAYMENT = value
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute("PAID-SERVICE")> _
        Public Property PAIDSERVICE() As EvsaTia.V4.PAIDSERVICE
            Get
                Return Me._PAIDSERVICE
            End Get
            Set(ByVal value As EvsaTia.V4.PAIDSERVICE)
                Me._PAIDSERVICE = value
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute("CHALLAN-SERVICE")> _
        Public Property CHALLANSERVICE() As EvsaTia.V4.CHALLANSERVICE
            Get
                Return Me._CHALLANSERVICE
            End Get
            Set(ByVal value As EvsaTia.V4.CHALLANSERVICE)
                Me._CHALLANSERVICE = value
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute("ST-PAYABLE-NOT-PAID")> _
        Public Property STPAYABLENOTPAID() As String
            Get
                Return Me._STPAYABLENOTPAID
            End Get
            Set(ByVal value As String)
                Me._STPAYABLENOTPAID = value
            End Set
        End Property

        '''<remarks/>
        Public Property CENVAT() As EvsaTia.V4.CENVAT
            Get
                ' With no XmlElement attribute, the element is named after the property, CENVAT,
                ' unlike the hyphenated names of the sections above. DISTRIBUTOR below follows the
                ' same rule.
                Return Me._CENVAT
            End Get
            Set(ByVal value As EvsaTia.V4.CENVAT)
                Me._CENVAT = value
            End Set
        End Property

        '''<remarks/>
        Public Property DISTRIBUTOR() As EvsaTia.V4.DISTRIBUTOR
            Get
                Return Me._DISTRIBUTOR
            End Get
            Set(ByVal value As EvsaTia.V4.DISTRIBUTOR)
                Me._DISTRIBUTOR = value
            End Set
        End Property

        '''<remarks/>
        <XmlAttributeAttribute()> _
        Public Property ToolVer() As [Decimal]
            Get
                Return Me._ToolVer
            End Get
            Set(ByVal value As [Decimal])
                Me._ToolVer = value
            End Set
        End Property

        '''<remarks/>
        <XmlAttributeAttribute()> _
        Public Property ReturnType() As EvsaTia.V4.RETURNReturnType
            Get
                Return Me._ReturnType
            End Get
            Set(ByVal value As EvsaTia.V4.RETURNReturnType)
                Me._ReturnType = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     SerializableAttribute(),  _
     DebuggerStepThroughAttribute(),  _
     DesignerCategoryAttribute("code"),  _
     XmlTypeAttribute(AnonymousType:=True),  _
     XmlRootAttribute("HEADER-DATA", Namespace:="", IsNullable:=False)> _
    Public Class HEADERDATA

        ''' <summary>
        ''' The XmlRoot name HEADER-DATA on this class applies only when a HEADERDATA is serialized
        ''' on its own. Nested inside RETURN, the XmlElement attribute on RETURN's property supplies
        ''' the element name.
        ''' </summary>
        Dim _ORIGINALRETIND As EvsaTia.V4.ORIGINALRETIND

        Dim _REVISEDRETIND As EvsaTia.V4.REVISEDRETIND

        Dim _STCNUMBER As String

        Dim _ASSESSEENAME As String

        ''' <summary>
        ''' XmlSerializer writes members in the order they are declared, so the header's child
        ''' elements come out in the order of these properties. Moving a property changes where its
        ''' element appears in the file.
        ''' </summary>
        Dim _FINANCIALYEAR As EvsaTia.V4.FINANCIALYEAR

        Dim _RETURNPERIOD As EvsaTia.V4.RETURNPERIOD

        Dim _LARGETAXPAYER As EvsaTia.V4.LARGETAXPAYER

        Dim _LTUCITY As String

        Dim _PREMISESCODE As String

        Dim _ASSESSEECONSTITUTION As EvsaTia.V4.T_ASSESSEECONSTITUTION

        '''<remarks/>
        <XmlElementAttribute("ORIGINAL-RET-IND")> _
        Public Property ORIGINALRETIND() As EvsaTia.V4.ORIGINALRETIND
            Get
                Return Me._ORIGINALRETIND
            End Get
            Set(ByVal value As EvsaTia.V4.ORIGINALRETIND)
                Me._ORIGINALRETIND = value
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute("REVISED-RET-IND")> _
        Public Property REVISEDRETIND() As EvsaTia.V4.REVISEDRETIND
            Get
                Return Me._REVISEDRETIND
            End Get
            Set(ByVal value As EvsaTia.V4.REVISEDRETIND)
                Me._REVISEDRETIND = value
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute("STC-NUMBER")> _
        Public Property STCNUMBER() As String
            Get
                ' Stored as plain text. Its format is not checked when it is set or loaded.
                Return Me._STCNUMBER
            End Get
            Set(ByVal value As String)
                Me._STCNUMBER = value
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute("ASSESSEE-NAME")> _
        Public Property ASSESSEENAME() As String
            Get
                ' Characters such as & or < are escaped by XmlSerializer on write and restored on
                ' read, so the stored string needs no manual escaping.
                Return Me._ASSESSEENAME
            End Get
            Set(ByVal value As String)
                Me._ASSESSEENAME = value
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute("FINANCIAL-YEAR")> _
        Public Property FINANCIALYEAR() As EvsaTia.V4.FINANCIALYEAR
            Get
                Return Me._FINANCIALYEAR
            End Get
            Set(ByVal value As EvsaTia.V4.FINANCIALYEAR)
                Me._FINANCIALYEAR = value
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute("RETURN-PERIOD")> _
        Public Property RETURNPERIOD() As EvsaTia.V4.RETURNPERIOD
            Get
                Return Me._RETURNPERIOD
            End Get
            Set(ByVal value As EvsaTia.V4.RETURNPERIOD)
                Me._RETURNPERIOD = value
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute("LARGE-TAXPAYER")> _
        Public Property LARGETAXPAYER() As EvsaTia.V4.LARGETAXPAYER
            Get
                Return Me._LARGETAXPAYER
            End Get
            Set(ByVal value As EvsaTia.V4.LARGETAXPAYER)
                Me._LARGETAXPAYER = value
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute("LTU-CITY")> _
        Public Property LTUCITY() As String
            Get
                Return Me._LTUCITY
            End Get
            Set(ByVal value As String)
                Me._LTUCITY = value
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute("PREMISES-CODE")> _
        Public Property PREMISESCODE() As String
            Get
                Return Me._PREMISESCODE
            End Get
            Set(ByVal value As String)
                Me._PREMISESCODE = value
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute("ASSESSEE-CONSTITUTION")> _
        Public Property ASSESSEECONSTITUTION() As EvsaTia.V4.T_ASSESSEECONSTITUTION
            Get
                Return Me._ASSESSEECONSTITUTION
            End Get
            Set(ByVal value As EvsaTia.V4.T_ASSESSEECONSTITUTION)
                Me._ASSESSEECONSTITUTION = value
            End Set
        End Property
    End Class


    '''<remarks/>
    <GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     SerializableAttribute(), _
     DebuggerStepThroughAttribute(), _
     DesignerCategoryAttribute("code"), _
     XmlTypeAttribute(AnonymousType:=True), _
     XmlRootAttribute("FINANCIAL-YEAR", Namespace:="", IsNullable:=False)> _
    Public Class FINANCIALYEAR

        ''' <summary>
        ''' XmlText makes this string the element's text content. For example, a Value of "X" is
        ''' written as &lt;FINANCIAL-YEAR&gt;X&lt;/FINANCIAL-YEAR&gt; with no child elements, and an
        ''' unset Value writes the element with no text.
        ''' </summary>
        Dim _value As String

        '''<remarks/>
        <XmlTextAttribute()> _
        Public Property Value() As String
            Get
                Return Me._value
            End Get
            Set(ByVal value As String)
                Me._value = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     SerializableAttribute(), _
     DebuggerStepThroughAttribute(), _
     DesignerCategoryAttribute("code"), _
     XmlTypeAttribute(AnonymousType:=True), _
     XmlRootAttribute("RETURN-PERIOD", Namespace:="", IsNullable:=False)> _
    Public Class RETURNPERIOD

        ''' <summary>
        ''' The enum is written as element text using its member name. Reading text that names no
        ''' member throws, so the whole file fails to load.
        ''' </summary>
        Dim _value As EvsaTia.V4.ST_RETURNPERIOD

        '''<remarks/>
        <XmlTextAttribute()> _
        Public Property Value() As EvsaTia.V4.ST_RETURNPERIOD
            Get
                Return Me._value
            End Get
            Set(ByVal value As EvsaTia.V4.ST_RETURNPERIOD)
                Me._value = value
            End Set
        End Property
    End Class


    '''<remarks/>
    <GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     SerializableAttribute(), _
     DebuggerStepThroughAttribute(), _
     DesignerCategoryAttribute("code"), _
     XmlTypeAttribute(AnonymousType:=True), _
     XmlRootAttribute("TAXABLE-SERVICE", Namespace:="", IsNullable:=False)> _
    Public Class TAXABLESERVICE

        ''' <summary>
        ''' The child element PAYABLE-SERVICE holds the detail for one taxable service.
        ''' </summary>
        Dim _PAYABLESERVICE As EvsaTia.V4.PAYABLESERVICE

        Dim _serviceProvided As String

        '''<remarks/>
        <XmlElementAttribute("PAYABLE-SERVICE")> _
        Public Property PAYABLESERVICE() As EvsaTia.V4.PAYABLESERVICE
            Get
                Return Me._PAYABLESERVICE
            End Get
            Set(ByVal value As EvsaTia.V4.PAYABLESERVICE)
                Me._PAYABLESERVICE = value
            End Set
        End Property

        '''<remarks/>
        <XmlAttributeAttribute()> _
        Public Property ServiceProvided() As String
            Get
                ' The attribute is named exactly after the property, ServiceProvided, capitals
                ' included, because XML names are case-sensitive.
                Return Me._serviceProvided
            End Get
            Set(ByVal value As String)
                Me._serviceProvided = value
            End Set
        End Property
    End Class


    '''<remarks/>
    <GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     SerializableAttribute(), _
     DebuggerStepThroughAttribute(), _
     DesignerCategoryAttribute("code"), _
     XmlTypeAttribute(AnonymousType:=True), _
     XmlRootAttribute("PAYABLE-SERVICE", Namespace:="", IsNullable:=False)> _
    Public Class PAYABLESERVICE

        ''' <summary>
        ''' The XmlElement strings on these properties, spelled as they stand, are what the reader
        ''' matches. Renaming a property leaves the XML unchanged, but editing one of these strings
        ''' changes which element is read and written.
        ''' </summary>
        Dim _SUBCLAUSENUMBER As String

        Dim _SERVICEPROVIDERRULE68FLG As EvsaTia.V4.AT_BOOLEAN

        Dim _SERVICEPROVIDERRULE68PARTIALFLG As EvsaTia.V4.AT_BOOLEAN

        ''' <summary>
        ''' Percentages are strings, so no numeric range or format is enforced here. A blank or
        ''' non-numeric value makes a round trip unchanged.
        ''' </summary>
        Dim _SERVICEPROVIDERRULE68PERCENT As String

        Dim _SERVICERECIEVERRULE68FLG As EvsaTia.V4.AT_BOOLEAN

        Dim _SERVICERECIEVERRULE68PARTIALFLG As EvsaTia.V4.AT_BOOLEAN

        Dim _SERVICERECIEVERRULE68PERCENT As String

        Dim _BENEFITEXEMPTIONNOTIFICATION As EvsaTia.V4.AT_BOOLEAN

        ''' <summary>
        ''' Written as a NOTIFICATION-NUMBERS wrapper with one E-NOTIFICATION-NUMBER-DET child per
        ''' array item. Items that are Nothing are skipped because IsNullable is False.
        ''' </summary>
        Dim _NOTIFICATIONNUMBERS As EvsaTia.V4.ENOTIFICATIONNUMBERDET()

        Dim _ABATEMENTCLAIMEDNOTIFICATION As EvsaTia.V4.AT_BOOLEAN

        ''' <summary>
        ''' Uses the same wrapper-and-item layout as NOTIFICATIONNUMBERS, with
        ''' ABT-NOTIFICATION-NUMBER-DET items under NOTIFICATION-ABT-NUMBERS.
        ''' </summary>
        Dim _NOTIFICATIONABTNUMBERS As EvsaTia.V4.ABTNOTIFICATIONNUMBERDET()

        Dim _PROVISIONALLYASSESSED As EvsaTia.V4.AT_BOOLEAN

        ''' <summary>
        ''' PA-ORDER-NOS holds a single object here, not an array.
        ''' </summary>
        Dim _PAORDERNOS As EvsaTia.V4.PAORDERNOS

        Dim _SERVICEPROVIDER As EvsaTia.V4.SERVICEPROVIDER

        Dim _SERVICERECEPIENT As EvsaTia.V4.SERVICERECEPIENT


        '''<remarks/>
        <XmlElementAttribute("SUB-CLAUSE-NUMBER")> _
        Public Property SUBCLAUSENUMBER() As String
            Get
                Return Me._SUBCLAUSENUMBER
            End Get
            Set(ByVal value As String)
                Me._SUBCLAUSENUMBER = value
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute("SERVICE-PROVIDER-RULE-6-8-FLG")> _
        Public Property SERVICEPROVIDERRULE68FLG() As EvsaTia.V4.AT_BOOLEAN
            Get
                Return Me._SERVICEPROVIDERRULE68FLG
            End Get
            Set(ByVal value As EvsaTia.V4.AT_BOOLEAN)
                Me._SERVICEPROVIDERRULE68FLG = value
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute("SERVICE-PROVIDER-RULE-6-8-PARTIAL-FLG")> _
        Public Property SERVICEPROVIDERRULE68PARTIALFLG() As EvsaTia.V4.AT_BOOLEAN
            Get
                Return Me._SERVICEPROVIDERRULE68PARTIALFLG
            End Get
            Set(ByVal value As EvsaTia.V4.AT_BOOLEAN)
                Me._SERVICEPROVIDERRULE68PARTIALFLG = value
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute("SERVICE-PROVIDER-RULE-6-8-PERCENT")> _
        Public Property SERVICEPROVIDERRULE68PERCENT() As String
            Get
                Return Me._SERVICEPROVIDERRULE68PERCENT
            End Get
            Set(ByVal value As String)
                Me._SERVICEPROVIDERRULE68PERCENT = value
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute("SERVICE-RECIEVER-RULE-6-8-FLG")> _
        Public Property SERVICERECIEVERRULE68FLG() As EvsaTia.V4.AT_BOOLEAN
            Get
                Return Me._SERVICERECIEVERRULE68FLG
            End Get
            Set(ByVal value As EvsaTia.V4.AT_BOOLEAN)
                Me._SERVICERECIEVERRULE68FLG = value
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute("SERVICE-RECIEVER-RULE-6-8-PARTIAL-FLG")> _
        Public Property SERVICERECIEVERRULE68PARTIALFLG() As EvsaTia.V4.AT_BOOLEAN
            Get
                Return Me._SERVICERECIEVERRULE68PARTIALFLG
            End Get
            Set(ByVal value As EvsaTia.V4.AT_BOOLEAN)
                Me._SERVICERECIEVERRULE68PARTIALFLG = value
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute("SERVICE-RECIEVER-RULE-6-8-PERCENT")> _
        Public Property SERVICERECIEVERRULE68PERCENT() As String
            Get
                Return Me._SERVICERECIEVERRULE68PERCENT
            End Get
            Set(ByVal value As String)
                Me._SERVICERECIEVERRULE68PERCENT = value
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute("BENEFIT-EXEMPTION-NOTIFICATION")> _
        Public Property BENEFITEXEMPTIONNOTIFICATION() As EvsaTia.V4.AT_BOOLEAN
            Get
                ' This flag and the NOTIFICATION-NUMBERS list are independent properties. These
                ' accessors do nothing to keep them consistent, so each has to be set separately.
                Return Me._BENEFITEXEMPTIONNOTIFICATION
            End Get
            Set(ByVal value As EvsaTia.V4.AT_BOOLEAN)
                Me._BENEFITEXEMPTIONNOTIFICATION = value
            End Set
        End Property

        '''<remarks/>
        <XmlArrayAttribute("NOTIFICATION-NUMBERS"), _
         XmlArrayItemAttribute("E-NOTIFICATION-NUMBER-DET", IsNullable:=False)> _
        Public Property NOTIFICATIONNUMBERS() As EvsaTia.V4.ENOTIFICATIONNUMBERDET()
            Get
                Return Me._NOTIFICATIONNUMBERS
            End Get
            Set(ByVal value As EvsaTia.V4.ENOTIFICATIONNUMBERDET())
                Me._NOTIFICATIONNUMBERS = value
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute("ABATEMENT-CLAIMED-NOTIFICATION")> _
        Public Property ABATEMENTCLAIMEDNOTIFICATION() As EvsaTia.V4.AT_BOOLEAN
            Get
                ' The abatement flag and NOTIFICATION-ABT-NUMBERS are also set independently of
                ' each other.
                Return Me._ABATEMENTCLAIMEDNOTIFICATION
            End Get
            Set(ByVal value As EvsaTia.V4.AT_BOOLEAN)
                Me._ABATEMENTCLAIMEDNOTIFICATION = value
            End Set
        End Property

        '''<remarks/>
        <XmlArrayAttribute("NOTIFICATION-ABT-NUMBERS"), _
         XmlArrayItemAttribute("ABT-NOTIFICATION-NUMBER-DET", IsNullable:=False)> _
        Public Property NOTIFICATIONABTNUMBERS() As EvsaTia.V4.ABTNOTIFICATIONNUMBERDET()
            Get
                Return Me._NOTIFICATIONABTNUMBERS
            End Get
            Set(ByVal value As EvsaTia.V4.ABTNOTIFICATIONNUMBERDET())
                Me._NOTIFICATIONABTNUMBERS = value
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute("PROVISIONALLY-ASSESSED")> _
        Public Property PROVISIONALLYASSESSED() As EvsaTia.V4.AT_BOOLEAN
            Get
                Return Me._PROVISIONALLYASSESSED
            End Get
            Set(ByVal value As EvsaTia.V4.AT_BOOLEAN)
                Me._PROVISIONALLYASSESSED = value
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute("PA-ORDER-NOS")> _
        Public Property PAORDERNOS() As EvsaTia.V4.PAORDERNOS
            Get
                Return Me._PAORDERNOS
            End Get
            Set(ByVal value As EvsaTia.V4.PAORDERNOS)
                Me._PAORDERNOS = value
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute("SERVICE-PROVIDER")> _
        Public Property SERVICEPROVIDER() As EvsaTia.V4.SERVICEPROVIDER
            Get
                ' SERVICE-PROVIDER and SERVICE-RECEPIENT are separate objects. Either, both or
                ' neither may be present in a loaded file.
                Return Me._SERVICEPROVIDER
            End Get
            Set(ByVal value As EvsaTia.V4.SERVICEPROVIDER)
                Me._SERVICEPROVIDER = value
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute("SERVICE-RECEPIENT")> _
        Public Property SERVICERECEPIENT() As EvsaTia.V4.SERVICERECEPIENT
            Get
                Return Me._SERVICERECEPIENT
            End Get
            Set(ByVal value As EvsaTia.V4.SERVICERECEPIENT)
                Me._SERVICERECEPIENT = value
            End Set
        End Property
    End Class


    '''<remarks/>
    <GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     SerializableAttribute(), _
     DebuggerStepThroughAttribute(), _
     DesignerCategoryAttribute("code"), _
     XmlTypeAttribute(AnonymousType:=True), _
     XmlRootAttribute("E-NOTIFICATION-NUMBER-DET", Namespace:="", IsNullable:=False)> _
    Public Class ENOTIFICATIONNUMBERDET

        ''' <summary>
        ''' The notification number and its serial number are both text, so leading zeros and
        ''' separators survive a load and save unchanged.
        ''' </summary>
        Dim _NOTIFICATIONNUMBER As String

        Dim _NOTIFICATIONSNO As String

        '''<remarks/>
        <XmlElementAttribute("NOTIFICATION-NUMBER")> _
        Public Property NOTIFICATIONNUMBER() As String
            Get
                Return Me._NOTIFICATIONNUMBER
            End Get
            Set(ByVal value As String)
                Me._NOTIFICATIONNUMBER = value
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute("NOTIFICATION-SNO")> _
        Public Property NOTIFICATIONSNO() As String
            Get
                Return Me._NOTIFICATIONSNO
            End Get
            Set(ByVal value As String)
                Me._NOTIFICATIONSNO = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <SerializableAttribute(), _
     DesignerCategoryAttribute("code"), _
     XmlTypeAttribute(AnonymousType:=True), _
     XmlRootAttribute("ABTMT-AMT-CLAIMEDS", Namespace:="", IsNullable:=False), _
     GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     DebuggerStepThroughAttribute()> _
    Public Class ABTMTAMTCLAIMEDS

        ''' <summary>
        ''' Unlike the XmlArray properties in PAYABLESERVICE, a plain XmlElement on an array writes
        ''' each item as its own ABTMT-AMT-CLAIMED element directly under ABTMT-AMT-CLAIMEDS, with
        ''' no extra wrapper. For example, two items produce two sibling elements.
        ''' </summary>
        Dim _ABTMTAMTCLAIMED As T_GENERAL_DATA_PAYABLE()

        '''<remarks/>
        <XmlElementAttribute("ABTMT-AMT-CLAIMED")> _
        Public Property ABTMTAMTCLAIMED() As T_GENERAL_DATA_PAYABLE()
            Get
                Return Me._ABTMTAMTCLAIMED
            End Get
            Set(ByVal value As T_GENERAL_DATA_PAYABLE())
                Me._ABTMTAMTCLAIMED = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <SerializableAttribute(), _
     DesignerCategoryAttribute("code"), _
     XmlRootAttribute("ABTMT-AMT-CLAIMED", Namespace:="", IsNullable:=False), _
     GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     DebuggerStepThroughAttribute()> _
    Public Class T_GENERAL_DATA_PAYABLE

        ''' <summary>
        ''' Duration and Description are value-type attributes, so each is paired with a Specified
        ''' flag that decides whether it is written.
        ''' </summary>
        Dim _duration As T_GENERAL_DATA_PAYABLEDuration

        ''' <summary>
        ''' When this flag is False, XmlSerializer leaves the Duration attribute out even if
        ''' _duration holds a value. On load, it is set True only if the attribute was present.
        ''' XmlIgnore on the property keeps the flag itself out of the XML.
        ''' </summary>
        Dim _durationFieldSpecified As Boolean

        Dim _description As T_GENERAL_DATA_PAYABLEDescription

        ''' <summary>
        ''' Description follows the same pattern. Setting Description alone does not write it;
        ''' DescriptionSpecified must also be True.
        ''' </summary>
        Dim _descriptionFieldSpecified As Boolean

        ''' <summary>
        ''' Element text. The attributes above sit on the same element, so a Duration together with
        ''' a Value produces one ABTMT-AMT-CLAIMED element carrying both.
        ''' </summary>
        Dim _value As String

        '''<remarks/>
        <XmlAttributeAttribute()> _
        Public Property Duration() As T_GENERAL_DATA_PAYABLEDuration
            Get
                Return Me._duration
            End Get
            Set(ByVal value As T_GENERAL_DATA_PAYABLEDuration)
                Me._duration = value
            End Set
        End Property

        '''<remarks/>
        <XmlIgnoreAttribute()> _
        Public Property DurationSpecified() As Boolean
            Get
                Return Me._durationFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me._durationFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        <XmlAttributeAttribute()> _
        Public Property Description() As T_GENERAL_DATA_PAYABLEDescription
            Get
                Return Me._description
            End Get
            Set(ByVal value As T_GENERAL_DATA_PAYABLEDescription)
                Me._description = value
            End Set
        End Property

        '''<remarks/>
        <XmlIgnoreAttribute()> _
        Public Property DescriptionSpecified() As Boolean
            Get
                Return Me._descriptionFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me._descriptionFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        <XmlTextAttribute()> _
        Public Property Value() As String
            Get
                Return Me._value
            End Get
            Set(ByVal value As String)
                Me._value = value
            End Set
        End Property
    End Class

End Namespace


Namespace ST3V3

    '''<remarks/>
    <SerializableAttribute(), _
     XmlTypeAttribute(AnonymousType:=True), _
     DesignerCategoryAttribute("code"), _
     DebuggerStepThroughAttribute(), _
     XmlRootAttribute("TAXABLE-VALUES", Namespace:="", IsNullable:=False), _
     GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
    Public Class TAXABLEVALUES

        ''' <summary>
        ''' Each item becomes a TAXABLE-VALUE element directly under TAXABLE-VALUES, with no inner
        ''' wrapper. Items that are Nothing are not written.
        ''' </summary>
        Dim _TAXABLEVALUE As T_GENERAL_DATA_ONE()

        '''<remarks/>
        <XmlElementAttribute("TAXABLE-VALUE")> _
        Public Property TAXABLEVALUE() As T_GENERAL_DATA_ONE()
            Get
                Return Me._TAXABLEVALUE
            End Get
            Set(ByVal value As T_GENERAL_DATA_ONE())
                Me._TAXABLEVALUE = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     SerializableAttribute(), _
     DebuggerStepThroughAttribute(), _
     DesignerCategoryAttribute("code"), _
     XmlTypeAttribute(AnonymousType:=True), _
     XmlRootAttribute("TOTAL-AMOUNT-RULE-CENVATS", Namespace:="", IsNullable:=False)> _
    Public Class TOTALAMOUNTRULECENVATS

        ''' <summary>
        ''' Same flat layout, with one TOTAL-AMOUNT-RULE-CENVAT element per array item.
        ''' </summary>
        Dim _TOTALAMOUNTRULECENVAT As T_GENERAL_DATA_FOUR()

        '''<remarks/>
        <XmlElementAttribute("TOTAL-AMOUNT-RULE-CENVAT")> _
        Public Property TOTALAMOUNTRULECENVAT() As T_GENERAL_DATA_FOUR()
            Get
                Return Me._TOTALAMOUNTRULECENVAT
            End Get
            Set(ByVal value As T_GENERAL_DATA_FOUR())
                Me._TOTALAMOUNTRULECENVAT = value
            End Set
        End Property
    End Class


    '''<remarks/>
    <SerializableAttribute(), _
     DesignerCategoryAttribute("code"), _
     XmlTypeAttribute(AnonymousType:=True), _
     XmlRootAttribute("SHEC-TOTAL-UT-CRS", Namespace:="", IsNullable:=False), _
     GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     DebuggerStepThroughAttribute()> _
    Public Class SHECTOTALUTCRS

        ''' <summary>
        ''' One SHEC-TOTAL-UT-CR element per item, repeated directly under SHEC-TOTAL-UT-CRS.
        ''' </summary>
        Dim _SHECTOTALUTCR As T_GENERAL_DATA_FOUR()

        '''<remarks/>
        <XmlElementAttribute("SHEC-TOTAL-UT-CR")> _
        Public Property SHECTOTALUTCR() As T_GENERAL_DATA_FOUR()
            Get
                Return Me._SHECTOTALUTCR
            End Get
            Set(ByVal value As T_GENERAL_DATA_FOUR())
                Me._SHECTOTALUTCR = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <SerializableAttribute(), _
     DesignerCategoryAttribute("code"), _
     XmlTypeAttribute(AnonymousType:=True), _
     XmlRootAttribute("EDU-TOTAL-UT-CRS", Namespace:="", IsNullable:=False), _
     GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     DebuggerStepThroughAttribute()> _
    Public Class EDUTOTALUTCRS

        ''' <summary>
        ''' One EDU-TOTAL-UT-CR element per item, repeated directly under EDU-TOTAL-UT-CRS.
        ''' </summary>
        Dim _EDUTOTALUTCR As T_GENERAL_DATA_FOUR()

        '''<remarks/>
        <XmlElementAttribute("EDU-TOTAL-UT-CR")> _
        Public Property EDUTOTALUTCR() As T_GENERAL_DATA_FOUR()
            Get
                Return Me._EDUTOTALUTCR
            End Get
            Set(ByVal value As T_GENERAL_DATA_FOUR())
                Me._EDUTOTALUTCR = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <SerializableAttribute(), _
     DesignerCategoryAttribute("code"), _
     XmlTypeAttribute(AnonymousType:=True), _
     XmlRootAttribute("TOTAL-UT-CRS", Namespace:="", IsNullable:=False), _
     GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     DebuggerStepThroughAttribute()> _
    Public Class TOTALUTCRS

        ''' <summary>
        ''' One TOTAL-UT-CR element per item, repeated directly under TOTAL-UT-CRS.
        ''' </summary>
        Dim _TOTALUTCR As T_GENERAL_DATA_FOUR()

        '''<remarks/>
        <XmlElementAttribute("TOTAL-UT-CR")> _
        Public Property TOTALUTCR() As T_GENERAL_DATA_FOUR()
            Get
                Return Me._TOTALUTCR
            End Get
            Set(ByVal value As T_GENERAL_DATA_FOUR())
                Me._TOTALUTCR = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <SerializableAttribute(), _
     DesignerCategoryAttribute("code"), _
     XmlTypeAttribute(AnonymousType:=True), _
     XmlRootAttribute(Namespace:="", IsNullable:=False), _
     GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     DebuggerStepThroughAttribute()> _
    Public Class TOTALS

        ''' <summary>
        ''' XmlRoot gives no element name, so the wrapper is named after the class, TOTALS, and each
        ''' item is written as a TOTAL element.
        ''' </summary>
        Dim _TOTAL As T_GENERAL_DATA_FOUR()

        '''<remarks/>
        <XmlElementAttribute("TOTAL")> _
        Public Property TOTAL() As T_GENERAL_DATA_FOUR()
            Get
                Return Me._TOTAL
            End Get
            Set(ByVal value As T_GENERAL_DATA_FOUR())
                Me._TOTAL = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <SerializableAttribute(), _
     DesignerCategoryAttribute("code"), _
     XmlTypeAttribute(AnonymousType:=True), _
     XmlRootAttribute("VALUE-EXEMPTED-GOODS-CLEAREDS", Namespace:="", IsNullable:=False), _
     GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     DebuggerStepThroughAttribute()> _
    Public Class VALUEEXEMPTEDGOODSCLEAREDS

        ''' <summary>
        ''' The goods and services wrappers use T_GENERAL_DATA_TWO items, while the four wrappers
        ''' above share T_GENERAL_DATA_FOUR. A change to either item type affects every wrapper that
        ''' uses it.
        ''' </summary>
        Dim _VALUEEXEMPTEDGOODSCLEARED As T_GENERAL_DATA_TWO()

        '''<remarks/>
        <XmlElementAttribute("VALUE-EXEMPTED-GOODS-CLEARED")> _
        Public Property VALUEEXEMPTEDGOODSCLEARED() As T_GENERAL_DATA_TWO()
            Get
                Return Me._VALUEEXEMPTEDGOODSCLEARED
            End Get
            Set(ByVal value As T_GENERAL_DATA_TWO())
                Me._VALUEEXEMPTEDGOODSCLEARED = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <SerializableAttribute(), _
     DesignerCategoryAttribute("code"), _
     XmlTypeAttribute(AnonymousType:=True), _
     XmlRootAttribute("VALUE-EXEMPTED-SERVICES-PROVIDEDS", Namespace:="", IsNullable:=False), _
     GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     DebuggerStepThroughAttribute()> _
    Public Class VALUEEXEMPTEDSERVICESPROVIDEDS

        ''' <summary>
        ''' One VALUE-EXEMPTED-SERVICES-PROVIDED element per item, repeated directly under
        ''' VALUE-EXEMPTED-SERVICES-PROVIDEDS.
        ''' </summary>
        Dim _VALUEEXEMPTEDSERVICESPROVIDED As T_GENERAL_DATA_TWO()

        '''<remarks/>
        <XmlElementAttribute("VALUE-EXEMPTED-SERVICES-PROVIDED")> _
        Public Property VALUEEXEMPTEDSERVICESPROVIDED() As T_GENERAL_DATA_TWO()
            Get
                Return Me._VALUEEXEMPTEDSERVICESPROVIDED
            End Get
            Set(ByVal value As T_GENERAL_DATA_TWO())
                Me._VALUEEXEMPTEDSERVICESPROVIDED = value
            End Set
        End Property
    End Class

End Namespace
