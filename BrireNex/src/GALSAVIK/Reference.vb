' Defines two plain data classes that XmlSerializer turns into XML elements and back, for use in
' SOAP web-service messages. The first carries a flat set of twenty-five string values and the
' second carries one message entry of four strings. Neither class has behaviour of its own: each
' public property reads or writes its private backing field with no checks, so any string,
' including Nothing or an empty string, passes through unchanged. Both types are bound to the same
' XML type namespace, and every property is marked as an unqualified element, so child element
' names carry no namespace prefix. No call order is required, and callers may set properties in
' any order before serializing.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace GALSAVIK
    
    ''' <summary>
    ''' Maps each of its twenty-five string properties onto a child element of the type's XML form,
    ''' and the type namespace set here ties that form to the service schema. The class relies on
    ''' its implicit parameterless constructor, which XmlSerializer needs to rebuild instances from
    ''' a response, so adding only a parameterized constructor would break deserialization.
    ''' Serializable lets runtime formatters handle the object too, DebuggerStepThrough makes the
    ''' debugger skip the trivial accessors, and the designer category keeps design tools from
    ''' treating the class as a component.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://prifill.org/wsdl")>  _
    Public Class prefillProcessorDTO
        
        ''' <summary>
        ''' Backing fields are private, so XmlSerializer ignores them and uses only the public
        ''' properties below. The property name, not the field name, becomes the element name, so
        ''' renaming a property changes the XML the service receives.
        ''' </summary>
        Private bpIDField As String
        
        ''' <summary>
        ''' bpIDOne and bpIDTwo are independent slots with no link to bpID in this code, and nothing
        ''' copies or cross-checks one against another.
        ''' </summary>
        Private bpIDOneField As String
        
        Private bpIDTwoField As String
        
        Private bpNumberField As String
        
        Private bpNumberOneField As String
        
        Private bpNumberTwoField As String
        
        ''' <summary>
        ''' Every value here is held as a String, so leading zeros and formatting survive a round
        ''' trip; for example "00123" serializes and reads back as "00123", not 123.
        ''' </summary>
        Private callIDField As String
        
        Private categoryField As String
        
        Private changeAgreeAccountField As String
        
        Private chargeIDField As String
        
        Private countryFormField As String
        
        ''' <summary>
        ''' Properties are declared in alphabetical name order, which is the order XmlSerializer
        ''' normally writes them. The dynStringIn group therefore comes out as Five, Four, One,
        ''' Three, Two, not in numeric sequence. A schema with a fixed element sequence depends on
        ''' that order, so keep it when adding or moving members.
        ''' </summary>
        Private dynStringInFiveField As String
        
        Private dynStringInFourField As String
        
        Private dynStringInOneField As String
        
        Private dynStringInThreeField As String
        
        Private dynStringInTwoField As String
        
        Private formIDField As String
        
        Private montrContriField As String
        
        Private propBusActFormField As String
        
        ''' <summary>
        ''' Like the bpID group, the serviceRequestNumber trio is three separate slots. Filling only
        ''' one leaves the other two as Nothing, and those are left out of the output.
        ''' </summary>
        Private serviceRequestNumberField As String
        
        Private serviceRequestNumberOneField As String
        
        Private serviceRequestNumberTwoField As String
        
        Private sidField As String
        
        Private stateFormField As String
        
        ''' <summary>
        ''' Like every field, this is a String, so no parsing or range check happens here; "abc" or
        ''' "-1" is sent exactly as given.
        ''' </summary>
        Private totalNumPartnersField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property bpID() As String
            Get
                ' Returns Nothing until a value is set or read from XML. XmlSerializer leaves out
                ' the element for a string property that is Nothing, while an empty string
                ' produces an empty element, so Nothing and "" reach the service differently.
                Return Me.bpIDField
            End Get
            Set
                ' Stores the value unchanged, with no trimming or validation. Each property in
                ' both classes repeats this pattern, so a check added here affects only this one
                ' property.
                Me.bpIDField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property bpIDOne() As String
            Get
                Return Me.bpIDOneField
            End Get
            Set
                Me.bpIDOneField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property bpIDTwo() As String
            Get
                Return Me.bpIDTwoField
            End Get
            Set
                Me.bpIDTwoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property bpNumber() As String
            Get
                Return Me.bpNumberField
            End Get
            Set
                Me.bpNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property bpNumberOne() As String
            Get
                Return Me.bpNumberOneField
            End Get
            Set
                Me.bpNumberOneField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property bpNumberTwo() As String
            Get
                Return Me.bpNumberTwoField
            End Get
            Set
                Me.bpNumberTwoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property callID() As String
            Get
                Return Me.callIDField
            End Get
            Set
                Me.callIDField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property category() As String
            Get
                Return Me.categoryField
            End Get
            Set
                Me.categoryField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property changeAgreeAccount() As String
            Get
                Return Me.changeAgreeAccountField
            End Get
            Set
                Me.changeAgreeAccountField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property chargeID() As String
            Get
                Return Me.chargeIDField
            End Get
            Set
                Me.chargeIDField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property countryForm() As String
            Get
                Return Me.countryFormField
            End Get
            Set
                Me.countryFormField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dynStringInFive() As String
            Get
                Return Me.dynStringInFiveField
            End Get
            Set
                Me.dynStringInFiveField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dynStringInFour() As String
            Get
                Return Me.dynStringInFourField
            End Get
            Set
                Me.dynStringInFourField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dynStringInOne() As String
            Get
                Return Me.dynStringInOneField
            End Get
            Set
                Me.dynStringInOneField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dynStringInThree() As String
            Get
                Return Me.dynStringInThreeField
            End Get
            Set
                Me.dynStringInThreeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dynStringInTwo() As String
            Get
                Return Me.dynStringInTwoField
            End Get
            Set
                Me.dynStringInTwoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property formID() As String
            Get
                Return Me.formIDField
            End Get
            Set
                Me.formIDField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property montrContri() As String
            Get
                Return Me.montrContriField
            End Get
            Set
                Me.montrContriField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property propBusActForm() As String
            Get
                Return Me.propBusActFormField
            End Get
            Set
                Me.propBusActFormField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property serviceRequestNumber() As String
            Get
                Return Me.serviceRequestNumberField
            End Get
            Set
                Me.serviceRequestNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property serviceRequestNumberOne() As String
            Get
                Return Me.serviceRequestNumberOneField
            End Get
            Set
                Me.serviceRequestNumberOneField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property serviceRequestNumberTwo() As String
            Get
                Return Me.serviceRequestNumberTwoField
            End Get
            Set
                Me.serviceRequestNumberTwoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property sid() As String
            Get
                Return Me.sidField
            End Get
            Set
                Me.sidField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property stateForm() As String
            Get
                Return Me.stateFormField
            End Get
            Set
                Me.stateFormField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property totalNumPartners() As String
            Get
                ' Deserialization fills properties only for elements present in the XML. If the
                ' totalNumPartners element is absent, this getter returns Nothing, so test for
                ' Nothing before converting the value.
                Return Me.totalNumPartnersField
            End Get
            Set
                Me.totalNumPartnersField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://prifill.org/wsdl"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class messageTabItemDetailsDTO
        
        ''' <summary>
        ''' Holds one message entry as four strings that map to unqualified child elements, under
        ''' the same type namespace as the class above. Like that class, it depends on its implicit
        ''' parameterless constructor for deserialization and has no behaviour of its own.
        ''' </summary>
        Private idField As String
        
        Private messageNumberField As String
        
        Private messageTextField As String
        
        Private typeField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property id() As String
            Get
                ' No relation between id and messageNumber is enforced. Both are free-form, and
                ' either may be Nothing after deserialization if its element was missing.
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property messageNumber() As String
            Get
                ' messageNumber is a String, so a value such as "0042" keeps its leading zeros
                ' instead of becoming 42.
                Return Me.messageNumberField
            End Get
            Set
                Me.messageNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property messageText() As String
            Get
                ' XML-special characters in the text, such as < or &, are escaped by XmlSerializer
                ' on output and restored on input, not by this class.
                Return Me.messageTextField
            End Get
            Set
                Me.messageTextField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property type() As String
            Get
                ' Nothing restricts type to a fixed set of values. Any string that is set is
                ' serialized, and an unexpected value from the service is accepted on read without
                ' error.
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property
    End Class
End Namespace
