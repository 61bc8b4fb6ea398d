Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace BELLERA
    
    ''' <summary>
    ''' Reply object that XmlSerializer builds from the service's SOAP response. XmlSerializer maps
    ''' only public read/write properties and needs a public parameterless constructor, which the
    ''' class gets implicitly. Removing a setter or adding a constructor with parameters stops these
    ''' values from being filled in. Regenerating the web reference rewrites this file, so hand
    ''' edits are lost.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dto.eforms.business.mydca.dca21.com")>  _
    Public Class CAOBlockReturnDDto
        Inherits Object
        
        ''' <summary>
        ''' Private field names matter only to the binary serialization enabled by
        ''' SerializableAttribute, where renaming a field breaks data already serialized. XML
        ''' element names come from the property names, not from these fields.
        ''' </summary>
        Private strDateCGovOrderField As String
        
        ''' <summary>
        ''' Backs strIndustryName, the second property declared, so its element sits between
        ''' strDateCGovOrder and strProductActivity in the order the serializer writes them.
        ''' </summary>
        Private strIndustryNameField As String
        
        ''' <summary>
        ''' Like every String field here, this starts as Nothing. An object built in code and
        ''' serialized before this is set therefore writes a nil strProductActivity element instead
        ''' of leaving it out.
        ''' </summary>
        Private strProductActivityField As String
        
        ''' <summary>
        ''' Integer with no IsNullable, so after deserialization a missing element and a real zero
        ''' both read as 0.
        ''' </summary>
        Private totalUnitField As Integer
        
        ''' <summary>
        ''' The element name on the wire is "IStatus", taken from the property, not "iStatus" from
        ''' this field.
        ''' </summary>
        Private iStatusField As Integer
        
        ''' <summary>
        ''' The unit name slots are declared in text order (1, 10, 100, 11, ... 19, 2, 20, ...)
        ''' rather than numeric order. The properties below follow the same order, and XmlSerializer
        ''' writes elements in declaration order, so moving a property changes the element order it
        ''' writes.
        ''' </summary>
        Private strUnitName1Field As String
        
        ''' <summary>
        ''' Slot 10 is the second slot field, not the tenth. As text, "10" sorts right after "1" and
        ''' ahead of "100" and "11".
        ''' </summary>
        Private strUnitName10Field As String
        
        ''' <summary>
        ''' Slot 100 is the third slot field. Text order compares "10" and "100" by their shared
        ''' prefix and puts the shorter one first.
        ''' </summary>
        Private strUnitName100Field As String
        
        ''' <summary>
        ''' Slots 11 to 19 take slot-field positions 4 to 12. For any two-digit slot N with first
        ''' digit d, its property position counted from strDateCGovOrder is N + d - 3, so slot 11 is
        ''' property 11 + 1 - 3 = 9.
        ''' </summary>
        Private strUnitName11Field As String
        
        Private strUnitName12Field As String
        
        Private strUnitName13Field As String
        
        Private strUnitName14Field As String
        
        Private strUnitName15Field As String
        
        Private strUnitName16Field As String
        
        Private strUnitName17Field As String
        
        Private strUnitName18Field As String
        
        Private strUnitName19Field As String
        
        ''' <summary>
        ''' Slot 2 opens the second text group as the thirteenth slot field. For a one-digit slot d
        ''' from 2 to 9, the property position is 11 × d - 4, so slot 2 is property 18 and slot 9 is
        ''' property 95.
        ''' </summary>
        Private strUnitName2Field As String
        
        Private strUnitName20Field As String
        
        Private strUnitName21Field As String
        
        Private strUnitName22Field As String
        
        Private strUnitName23Field As String
        
        Private strUnitName24Field As String
        
        Private strUnitName25Field As String
        
        Private strUnitName26Field As String
        
        Private strUnitName27Field As String
        
        Private strUnitName28Field As String
        
        Private strUnitName29Field As String
        
        Private strUnitName3Field As String
        
        ''' <summary>
        ''' Slots 30 to 39 are the only slots whose property position equals their own number,
        ''' because N + 3 - 3 = N.
        ''' </summary>
        Private strUnitName30Field As String
        
        Private strUnitName31Field As String
        
        Private strUnitName32Field As String
        
        Private strUnitName33Field As String
        
        Private strUnitName34Field As String
        
        Private strUnitName35Field As String
        
        Private strUnitName36Field As String
        
        Private strUnitName37Field As String
        
        Private strUnitName38Field As String
        
        Private strUnitName39Field As String
        
        Private strUnitName4Field As String
        
        Private strUnitName40Field As String
        
        Private strUnitName41Field As String
        
        Private strUnitName42Field As String
        
        Private strUnitName43Field As String
        
        Private strUnitName44Field As String
        
        Private strUnitName45Field As String
        
        Private strUnitName46Field As String
        
        Private strUnitName47Field As String
        
        Private strUnitName48Field As String
        
        Private strUnitName49Field As String
        
        Private strUnitName5Field As String
        
        Private strUnitName50Field As String
        
        Private strUnitName51Field As String
        
        Private strUnitName52Field As String
        
        Private strUnitName53Field As String
        
        Private strUnitName54Field As String
        
        Private strUnitName55Field As String
        
        Private strUnitName56Field As String
        
        Private strUnitName57Field As String
        
        Private strUnitName58Field As String
        
        Private strUnitName59Field As String
        
        Private strUnitName6Field As String
        
        Private strUnitName60Field As String
        
        Private strUnitName61Field As String
        
        Private strUnitName62Field As String
        
        Private strUnitName63Field As String
        
        Private strUnitName64Field As String
        
        Private strUnitName65Field As String
        
        Private strUnitName66Field As String
        
        Private strUnitName67Field As String
        
        Private strUnitName68Field As String
        
        Private strUnitName69Field As String
        
        Private strUnitName7Field As String
        
        Private strUnitName70Field As String
        
        Private strUnitName71Field As String
        
        Private strUnitName72Field As String
        
        Private strUnitName73Field As String
        
        Private strUnitName74Field As String
        
        Private strUnitName75Field As String
        
        Private strUnitName76Field As String
        
        Private strUnitName77Field As String
        
        Private strUnitName78Field As String
        
        Private strUnitName79Field As String
        
        Private strUnitName8Field As String
        
        Private strUnitName80Field As String
        
        Private strUnitName81Field As String
        
        Private strUnitName82Field As String
        
        Private strUnitName83Field As String
        
        Private strUnitName84Field As String
        
        Private strUnitName85Field As String
        
        Private strUnitName86Field As String
        
        Private strUnitName87Field As String
        
        Private strUnitName88Field As String
        
        Private strUnitName89Field As String
        
        Private strUnitName9Field As String
        
        ''' <summary>
        ''' Slots 90 to 99 are properties 96 to 105, so slot 99, not slot 100, is the last slot
        ''' written before the identifier fields.
        ''' </summary>
        Private strUnitName90Field As String
        
        Private strUnitName91Field As String
        
        Private strUnitName92Field As String
        
        Private strUnitName93Field As String
        
        Private strUnitName94Field As String
        
        Private strUnitName95Field As String
        
        Private strUnitName96Field As String
        
        Private strUnitName97Field As String
        
        Private strUnitName98Field As String
        
        Private strUnitName99Field As String
        
        ''' <summary>
        ''' The three fields after the slots back strCIN, strCuid and strAllUnits, which are
        ''' properties 106 to 108, the last three of the 108 declared.
        ''' </summary>
        Private strCINField As String
        
        Private strCuidField As String
        
        Private strAllUnitsField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strDateCGovOrder() As String
            Get
                ' The value is plain text with no parsing or format check. Callers get exactly
                ' what the service sent, or Nothing.
                Return Me.strDateCGovOrderField
            End Get
            Set
                ' Nothing is stored without a check. With IsNullable set to true, Nothing is
                ' written as an element carrying xsi:nil="true" instead of being left out.
                Me.strDateCGovOrderField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strIndustryName() As String
            Get
                ' A nil element and a missing element both read back as Nothing, while an empty
                ' element reads back as "". Code that tests only for Nothing will not catch an
                ' empty name.
                Return Me.strIndustryNameField
            End Get
            Set
                ' The reference is stored as given. String is immutable, so reassigning or
                ' rebuilding the caller's variable afterward leaves the stored text unchanged.
                Me.strIndustryNameField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strProductActivity() As String
            Get
                ' This uses the same null rules as the other nullable strings: Nothing, "" and
                ' real text are three separate outcomes.
                Return Me.strProductActivityField
            End Get
            Set
                ' Any text is accepted, including "", which is written as an empty element rather
                ' than as a nil one.
                Me.strProductActivityField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property totalUnit() As Integer
            Get
                ' This count is not tied to the unit name slots. Nothing here checks that it
                ' matches how many of them hold a value, or that it stays within 100.
                Return Me.totalUnitField
            End Get
            Set
                ' Any Int32 value is accepted, including negatives and values above 100.
                Me.totalUnitField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IStatus() As Integer
            Get
                ' The meaning of the status codes is not defined in this class. Only the integer
                ' is carried across.
                Return Me.iStatusField
            End Get
            Set
                ' Any Int32 is accepted. Because the property is a non-nullable value type, the
                ' serializer writes an IStatus element even when the value is 0.
                Me.iStatusField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName1() As String
            Get
                ' Slot numbering starts at 1; there is no slot 0. To map an index i from a
                ' zero-based list, use strUnitName(i + 1).
                Return Me.strUnitName1Field
            End Get
            Set
                ' Each slot is set on its own. Setting one does not clear or shift the others, so
                ' stale names stay until they are overwritten.
                Me.strUnitName1Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName10() As String
            Get
                ' Slot 10 is property 7, directly after strUnitName1, so its element is written
                ' long before strUnitName9's.
                Return Me.strUnitName10Field
            End Get
            Set
                ' Storing into slot 10 leaves slots 1 and 100 alone, even though their names
                ' differ from this one only in trailing digits.
                Me.strUnitName10Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName100() As String
            Get
                ' This is the highest slot. A 101st unit name has no field in this class.
                Return Me.strUnitName100Field
            End Get
            Set
                ' Slot 100 is property 8. It is written third among the slots even though it is
                ' numerically last.
                Me.strUnitName100Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName11() As String
            Get
                ' Slot 11 is property 9, written right after strUnitName100.
                Return Me.strUnitName11Field
            End Get
            Set
                Me.strUnitName11Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName12() As String
            Get
                ' Slot 12 is property 10, by 12 + 1 - 3.
                Return Me.strUnitName12Field
            End Get
            Set
                Me.strUnitName12Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName13() As String
            Get
                ' Slot 13 is property 11, between strUnitName12 and strUnitName14.
                Return Me.strUnitName13Field
            End Get
            Set
                Me.strUnitName13Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName14() As String
            Get
                ' Slot 14 is property 12 in declaration order.
                Return Me.strUnitName14Field
            End Get
            Set
                Me.strUnitName14Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName15() As String
            Get
                ' Slot 15 is property 13, by 15 + 1 - 3.
                Return Me.strUnitName15Field
            End Get
            Set
                Me.strUnitName15Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName16() As String
            Get
                ' Slot 16 is property 14, between strUnitName15 and strUnitName17.
                Return Me.strUnitName16Field
            End Get
            Set
                Me.strUnitName16Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName17() As String
            Get
                ' Slot 17 is property 15 in declaration order.
                Return Me.strUnitName17Field
            End Get
            Set
                Me.strUnitName17Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName18() As String
            Get
                ' Slot 18 is property 16, by 18 + 1 - 3.
                Return Me.strUnitName18Field
            End Get
            Set
                Me.strUnitName18Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName19() As String
            Get
                ' Slot 19 is property 17, the last slot whose number starts with the digit 1.
                Return Me.strUnitName19Field
            End Get
            Set
                Me.strUnitName19Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName2() As String
            Get
                ' Slot 2 is property 18, by 11 × 2 - 4. It follows strUnitName19, not
                ' strUnitName1.
                Return Me.strUnitName2Field
            End Get
            Set
                ' Slot 2 can be filled while slot 1 is still Nothing. Nothing here requires slots
                ' to be filled from 1 upward.
                Me.strUnitName2Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName20() As String
            Get
                ' Slot 20 is property 19, by 20 + 2 - 3.
                Return Me.strUnitName20Field
            End Get
            Set
                Me.strUnitName20Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName21() As String
            Get
                ' Slot 21 is property 20, between strUnitName20 and strUnitName22.
                Return Me.strUnitName21Field
            End Get
            Set
                Me.strUnitName21Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName22() As String
            Get
                ' Slot 22 is property 21 in declaration order.
                Return Me.strUnitName22Field
            End Get
            Set
                Me.strUnitName22Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName23() As String
            Get
                ' Slot 23 is property 22, by 23 + 2 - 3.
                Return Me.strUnitName23Field
            End Get
            Set
                Me.strUnitName23Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName24() As String
            Get
                ' Slot 24 is property 23, between strUnitName23 and strUnitName25.
                Return Me.strUnitName24Field
            End Get
            Set
                Me.strUnitName24Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName25() As String
            Get
                ' Slot 25 is property 24 in declaration order.
                Return Me.strUnitName25Field
            End Get
            Set
                Me.strUnitName25Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName26() As String
            Get
                ' Slot 26 is property 25, by 26 + 2 - 3.
                Return Me.strUnitName26Field
            End Get
            Set
                Me.strUnitName26Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName27() As String
            Get
                ' Slot 27 is property 26, between strUnitName26 and strUnitName28.
                Return Me.strUnitName27Field
            End Get
            Set
                Me.strUnitName27Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName28() As String
            Get
                ' Slot 28 is property 27 in declaration order.
                Return Me.strUnitName28Field
            End Get
            Set
                Me.strUnitName28Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName29() As String
            Get
                ' Slot 29 is property 28, the last slot whose number starts with 2.
                Return Me.strUnitName29Field
            End Get
            Set
                Me.strUnitName29Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName3() As String
            Get
                ' Slot 3 is property 29, by 11 × 3 - 4, so it follows strUnitName29.
                Return Me.strUnitName3Field
            End Get
            Set
                Me.strUnitName3Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName30() As String
            Get
                ' Slot 30 is property 30. Position and number match for slots 30 to 39.
                Return Me.strUnitName30Field
            End Get
            Set
                Me.strUnitName30Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName31() As String
            Get
                ' Slot 31 is property 31, between strUnitName30 and strUnitName32.
                Return Me.strUnitName31Field
            End Get
            Set
                Me.strUnitName31Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName32() As String
            Get
                ' Slot 32 is property 32 in declaration order.
                Return Me.strUnitName32Field
            End Get
            Set
                Me.strUnitName32Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName33() As String
            Get
                ' Slot 33 is property 33, between strUnitName32 and strUnitName34.
                Return Me.strUnitName33Field
            End Get
            Set
                Me.strUnitName33Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName34() As String
            Get
                ' Slot 34 is property 34 in declaration order.
                Return Me.strUnitName34Field
            End Get
            Set
                Me.strUnitName34Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName35() As String
            Get
                ' Slot 35 is property 35, between strUnitName34 and strUnitName36.
                Return Me.strUnitName35Field
            End Get
            Set
                Me.strUnitName35Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName36() As String
            Get
                ' Slot 36 is property 36 in declaration order.
                Return Me.strUnitName36Field
            End Get
            Set
                Me.strUnitName36Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName37() As String
            Get
                ' Slot 37 is property 37, between strUnitName36 and strUnitName38.
                Return Me.strUnitName37Field
            End Get
            Set
                Me.strUnitName37Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName38() As String
            Get
                ' Slot 38 is property 38 in declaration order.
                Return Me.strUnitName38Field
            End Get
            Set
                Me.strUnitName38Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName39() As String
            Get
                ' Slot 39 is property 39, the last slot whose number starts with 3.
                Return Me.strUnitName39Field
            End Get
            Set
                Me.strUnitName39Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName4() As String
            Get
                ' Slot 4 is property 40, by 11 × 4 - 4, so it follows strUnitName39.
                Return Me.strUnitName4Field
            End Get
            Set
                Me.strUnitName4Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName40() As String
            Get
                ' Slot 40 is property 41, by 40 + 4 - 3. From here on a slot's position runs ahead
                ' of its number.
                Return Me.strUnitName40Field
            End Get
            Set
                Me.strUnitName40Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName41() As String
            Get
                ' Slot 41 is property 42, between strUnitName40 and strUnitName42.
                Return Me.strUnitName41Field
            End Get
            Set
                Me.strUnitName41Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName42() As String
            Get
                ' Slot 42 is property 43 in declaration order.
                Return Me.strUnitName42Field
            End Get
            Set
                Me.strUnitName42Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName43() As String
            Get
                ' Slot 43 is property 44, by 43 + 4 - 3.
                Return Me.strUnitName43Field
            End Get
            Set
                Me.strUnitName43Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName44() As String
            Get
                ' Slot 44 is property 45, between strUnitName43 and strUnitName45.
                Return Me.strUnitName44Field
            End Get
            Set
                Me.strUnitName44Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName45() As String
            Get
                ' Slot 45 is property 46 in declaration order.
                Return Me.strUnitName45Field
            End Get
            Set
                Me.strUnitName45Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName46() As String
            Get
                ' Slot 46 is property 47, by 46 + 4 - 3.
                Return Me.strUnitName46Field
            End Get
            Set
                Me.strUnitName46Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName47() As String
            Get
                ' Slot 47 is property 48, between strUnitName46 and strUnitName48.
                Return Me.strUnitName47Field
            End Get
            Set
                Me.strUnitName47Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName48() As String
            Get
                ' Slot 48 is property 49 in declaration order.
                Return Me.strUnitName48Field
            End Get
            Set
                Me.strUnitName48Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName49() As String
            Get
                ' Slot 49 is property 50, the last slot whose number starts with 4.
                Return Me.strUnitName49Field
            End Get
            Set
                Me.strUnitName49Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName5() As String
            Get
                ' Slot 5 is property 51, by 11 × 5 - 4, so it follows strUnitName49.
                Return Me.strUnitName5Field
            End Get
            Set
                Me.strUnitName5Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName50() As String
            Get
                ' Slot 50 is property 52, by 50 + 5 - 3.
                Return Me.strUnitName50Field
            End Get
            Set
                Me.strUnitName50Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName51() As String
            Get
                ' Slot 51 is property 53, between strUnitName50 and strUnitName52.
                Return Me.strUnitName51Field
            End Get
            Set
                Me.strUnitName51Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName52() As String
            Get
                ' Slot 52 is property 54 in declaration order.
                Return Me.strUnitName52Field
            End Get
            Set
                Me.strUnitName52Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName53() As String
            Get
                ' Slot 53 is property 55, by 53 + 5 - 3.
                Return Me.strUnitName53Field
            End Get
            Set
                Me.strUnitName53Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName54() As String
            Get
                ' Slot 54 is property 56, between strUnitName53 and strUnitName55.
                Return Me.strUnitName54Field
            End Get
            Set
                Me.strUnitName54Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName55() As String
            Get
                ' Slot 55 is property 57 in declaration order.
                Return Me.strUnitName55Field
            End Get
            Set
                Me.strUnitName55Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName56() As String
            Get
                ' Slot 56 is property 58, by 56 + 5 - 3.
                Return Me.strUnitName56Field
            End Get
            Set
                Me.strUnitName56Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName57() As String
            Get
                ' Slot 57 is property 59, between strUnitName56 and strUnitName58.
                Return Me.strUnitName57Field
            End Get
            Set
                Me.strUnitName57Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName58() As String
            Get
                ' Slot 58 is property 60 in declaration order.
                Return Me.strUnitName58Field
            End Get
            Set
                Me.strUnitName58Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName59() As String
            Get
                ' Slot 59 is property 61, the last slot whose number starts with 5.
                Return Me.strUnitName59Field
            End Get
            Set
                Me.strUnitName59Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName6() As String
            Get
                ' Slot 6 is property 62, by 11 × 6 - 4, so it follows strUnitName59.
                Return Me.strUnitName6Field
            End Get
            Set
                Me.strUnitName6Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName60() As String
            Get
                ' Slot 60 is property 63, by 60 + 6 - 3.
                Return Me.strUnitName60Field
            End Get
            Set
                Me.strUnitName60Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName61() As String
            Get
                ' Slot 61 is property 64, between strUnitName60 and strUnitName62.
                Return Me.strUnitName61Field
            End Get
            Set
                Me.strUnitName61Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName62() As String
            Get
                ' Slot 62 is property 65 in declaration order.
                Return Me.strUnitName62Field
            End Get
            Set
                Me.strUnitName62Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName63() As String
            Get
                ' Slot 63 is property 66, by 63 + 6 - 3.
                Return Me.strUnitName63Field
            End Get
            Set
                Me.strUnitName63Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName64() As String
            Get
                ' Slot 64 is property 67, between strUnitName63 and strUnitName65.
                Return Me.strUnitName64Field
            End Get
            Set
                Me.strUnitName64Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName65() As String
            Get
                ' Slot 65 is property 68 in declaration order.
                Return Me.strUnitName65Field
            End Get
            Set
                Me.strUnitName65Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName66() As String
            Get
                ' Slot 66 is property 69, by 66 + 6 - 3.
                Return Me.strUnitName66Field
            End Get
            Set
                Me.strUnitName66Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName67() As String
            Get
                ' Slot 67 is property 70, between strUnitName66 and strUnitName68.
                Return Me.strUnitName67Field
            End Get
            Set
                Me.strUnitName67Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName68() As String
            Get
                ' Slot 68 is property 71 in declaration order.
                Return Me.strUnitName68Field
            End Get
            Set
                Me.strUnitName68Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName69() As String
            Get
                ' Slot 69 is property 72, the last slot whose number starts with 6.
                Return Me.strUnitName69Field
            End Get
            Set
                Me.strUnitName69Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName7() As String
            Get
                ' Slot 7 is property 73, by 11 × 7 - 4, so it follows strUnitName69.
                Return Me.strUnitName7Field
            End Get
            Set
                Me.strUnitName7Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName70() As String
            Get
                ' Slot 70 is property 74, by 70 + 7 - 3.
                Return Me.strUnitName70Field
            End Get
            Set
                Me.strUnitName70Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName71() As String
            Get
                ' Slot 71 is property 75, between strUnitName70 and strUnitName72.
                Return Me.strUnitName71Field
            End Get
            Set
                Me.strUnitName71Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName72() As String
            Get
                ' Slot 72 is property 76 in declaration order.
                Return Me.strUnitName72Field
            End Get
            Set
                Me.strUnitName72Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName73() As String
            Get
                ' Slot 73 is property 77, by 73 + 7 - 3.
                Return Me.strUnitName73Field
            End Get
            Set
                Me.strUnitName73Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName74() As String
            Get
                ' Slot 74 is property 78, between strUnitName73 and strUnitName75.
                Return Me.strUnitName74Field
            End Get
            Set
                Me.strUnitName74Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName75() As String
            Get
                ' Slot 75 is property 79 in declaration order.
                Return Me.strUnitName75Field
            End Get
            Set
                Me.strUnitName75Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName76() As String
            Get
                ' Slot 76 is property 80, by 76 + 7 - 3.
                Return Me.strUnitName76Field
            End Get
            Set
                Me.strUnitName76Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName77() As String
            Get
                ' Slot 77 is property 81, between strUnitName76 and strUnitName78.
                Return Me.strUnitName77Field
            End Get
            Set
                Me.strUnitName77Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName78() As String
            Get
                ' Slot 78 is property 82 in declaration order.
                Return Me.strUnitName78Field
            End Get
            Set
                Me.strUnitName78Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName79() As String
            Get
                ' Slot 79 is property 83, the last slot whose number starts with 7.
                Return Me.strUnitName79Field
            End Get
            Set
                Me.strUnitName79Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName8() As String
            Get
                ' Slot 8 is property 84, by 11 × 8 - 4, so it follows strUnitName79.
                Return Me.strUnitName8Field
            End Get
            Set
                Me.strUnitName8Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName80() As String
            Get
                ' Slot 80 is property 85, by 80 + 8 - 3.
                Return Me.strUnitName80Field
            End Get
            Set
                Me.strUnitName80Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName81() As String
            Get
                ' Slot 81 is property 86, between strUnitName80 and strUnitName82.
                Return Me.strUnitName81Field
            End Get
            Set
                Me.strUnitName81Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName82() As String
            Get
                ' Slot 82 is property 87 in declaration order.
                Return Me.strUnitName82Field
            End Get
            Set
                Me.strUnitName82Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName83() As String
            Get
                ' Slot 83 is property 88, by 83 + 8 - 3.
                Return Me.strUnitName83Field
            End Get
            Set
                Me.strUnitName83Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName84() As String
            Get
                ' Slot 84 is property 89, between strUnitName83 and strUnitName85.
                Return Me.strUnitName84Field
            End Get
            Set
                Me.strUnitName84Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName85() As String
            Get
                ' Slot 85 is property 90 in declaration order.
                Return Me.strUnitName85Field
            End Get
            Set
                Me.strUnitName85Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName86() As String
            Get
                ' Slot 86 is property 91, by 86 + 8 - 3.
                Return Me.strUnitName86Field
            End Get
            Set
                Me.strUnitName86Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName87() As String
            Get
                ' Slot 87 is property 92, between strUnitName86 and strUnitName88.
                Return Me.strUnitName87Field
            End Get
            Set
                Me.strUnitName87Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName88() As String
            Get
                ' Slot 88 is property 93 in declaration order.
                Return Me.strUnitName88Field
            End Get
            Set
                Me.strUnitName88Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName89() As String
            Get
                ' Slot 89 is property 94, the last slot whose number starts with 8.
                Return Me.strUnitName89Field
            End Get
            Set
                Me.strUnitName89Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName9() As String
            Get
                ' Slot 9 is property 95, by 11 × 9 - 4, the last one-digit slot. It follows
                ' strUnitName89.
                Return Me.strUnitName9Field
            End Get
            Set
                Me.strUnitName9Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName90() As String
            Get
                ' Slot 90 is property 96, by 90 + 9 - 3.
                Return Me.strUnitName90Field
            End Get
            Set
                Me.strUnitName90Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName91() As String
            Get
                ' Slot 91 is property 97, between strUnitName90 and strUnitName92.
                Return Me.strUnitName91Field
            End Get
            Set
                Me.strUnitName91Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName92() As String
            Get
                ' Slot 92 is property 98 in declaration order.
                Return Me.strUnitName92Field
            End Get
            Set
                Me.strUnitName92Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName93() As String
            Get
                ' Slot 93 is property 99, by 93 + 9 - 3.
                Return Me.strUnitName93Field
            End Get
            Set
                Me.strUnitName93Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName94() As String
            Get
                ' Slot 94 is property 100, between strUnitName93 and strUnitName95.
                Return Me.strUnitName94Field
            End Get
            Set
                Me.strUnitName94Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName95() As String
            Get
                ' Slot 95 is property 101 in declaration order.
                Return Me.strUnitName95Field
            End Get
            Set
                Me.strUnitName95Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName96() As String
            Get
                ' Slot 96 is property 102, by 96 + 9 - 3.
                Return Me.strUnitName96Field
            End Get
            Set
                Me.strUnitName96Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName97() As String
            Get
                ' Slot 97 is property 103, between strUnitName96 and strUnitName98.
                Return Me.strUnitName97Field
            End Get
            Set
                Me.strUnitName97Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName98() As String
            Get
                ' Slot 98 is property 104 in declaration order.
                Return Me.strUnitName98Field
            End Get
            Set
                Me.strUnitName98Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strUnitName99() As String
            Get
                ' Slot 99 is property 105, by 99 + 9 - 3. It is the last slot declared, right
                ' before strCIN.
                Return Me.strUnitName99Field
            End Get
            Set
                ' Setting slot 99 does not touch slot 100, which comes after it in number but well
                ' before it in element order.
                Me.strUnitName99Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strCIN() As String
            Get
                ' The identifier is stored as plain text with no length or pattern check.
                Return Me.strCINField
            End Get
            Set
                ' strCIN is property 106, so its element is written after all one hundred slots
                ' rather than next to the header values such as strIndustryName.
                Me.strCINField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strCuid() As String
            Get
                ' This is carried as plain text like the other identifiers. Nothing here converts
                ' or validates it.
                Return Me.strCuidField
            End Get
            Set
                ' strCuid is property 107, written between strCIN and strAllUnits.
                Me.strCuidField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strAllUnits() As String
            Get
                ' This is stored independently of the numbered slots. Nothing keeps it consistent
                ' with strUnitName1 through strUnitName100 or with totalUnit.
                Return Me.strAllUnitsField
            End Get
            Set
                ' Setting this does not fill the numbered slots, and setting the slots does not
                ' update this value.
                Me.strAllUnitsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dto.eforms.business.mydca.dca21.com"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ClssSrnReturnDDto
        Inherits Object
        
        ''' <summary>
        ''' Reply object holding fee totals for a set of filing receipts. The same XmlSerializer
        ''' rules apply: public read/write properties, an implicit parameterless constructor, and
        ''' element names taken from the property names. For example, this property is written as
        ''' "DTotOfActualAddFees", with a capital D.
        ''' </summary>
        Private dTotOfActualAddFeesField As Double
        
        ''' <summary>
        ''' Backs DTotOfAdditionalFee, the second of the four fee totals. Like each Double field
        ''' here, it starts at 0.0 on a new object.
        ''' </summary>
        Private dTotOfAdditionalFeeField As Double
        
        ''' <summary>
        ''' Backs DTotOfStatutoryFilingFees, the third fee total in declaration order and so the
        ''' third element written.
        ''' </summary>
        Private dTotOfStatutoryFilingFeesField As Double
        
        ''' <summary>
        ''' Fee totals are binary Double values, not Decimal. For example, 0.1 + 0.2 gives
        ''' 0.30000000000000004. Sums or equality checks on these values can be off in the last
        ''' digits unless they are rounded first.
        ''' </summary>
        Private dTotOfTotalFeesPaidField As Double
        
        ''' <summary>
        ''' The element name is "itotalNoOfSRN", with a lower-case i, because it comes from the
        ''' property. Renaming the property changes what the serializer writes and expects.
        ''' </summary>
        Private itotalNoOfSRNField As Integer
        
        ''' <summary>
        ''' The receipt rows arrive as one string. Nothing in this class splits or parses them, and
        ''' it does not check that the number of rows matches itotalNoOfSRN.
        ''' </summary>
        Private strAllSrnDetailsRowsField As String
        
        ''' <summary>
        ''' IStatus is declared last here, so its element comes seventh, after strAllSrnDetailsRows.
        ''' In CAOBlockReturnDDto the same name is the fifth element, and in ChargeReturnDDto the
        ''' third.
        ''' </summary>
        Private iStatusField As Integer
        
        '''<remarks/>
        Public Property DTotOfActualAddFees() As Double
            Get
                ' None of the Double properties is nullable. A missing element reads as 0.0, which
                ' looks the same as a true zero fee.
                Return Me.dTotOfActualAddFeesField
            End Get
            Set
                ' Setting this does not adjust DTotOfTotalFeesPaid or any other total. Each setter
                ' writes only its own field.
                Me.dTotOfActualAddFeesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DTotOfAdditionalFee() As Double
            Get
                ' The stored total is returned unchanged. No rounding to currency precision
                ' happens here, so 10.005 stays 10.005 until a caller rounds it.
                Return Me.dTotOfAdditionalFeeField
            End Get
            Set
                ' The additional fee and the actual added fees are separate totals. Storing one
                ' leaves the other as it was.
                Me.dTotOfAdditionalFeeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DTotOfStatutoryFilingFees() As Double
            Get
                ' Reading this never recomputes anything from the receipt rows in
                ' strAllSrnDetailsRows. It returns only what was last set.
                Return Me.dTotOfStatutoryFilingFeesField
            End Get
            Set
                ' A value such as 1234.5 is stored as given. The serializer writes it with a dot
                ' as the decimal separator whatever the machine's culture.
                Me.dTotOfStatutoryFilingFeesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DTotOfTotalFeesPaid() As Double
            Get
                ' Nothing here checks that this total equals the statutory fees plus the
                ' additional fees. Each total is stored exactly as received.
                Return Me.dTotOfTotalFeesPaidField
            End Get
            Set
                ' A paid total such as 600.0 is kept even when the statutory and additional totals
                ' add up to a different figure.
                Me.dTotOfTotalFeesPaidField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property itotalNoOfSRN() As Integer
            Get
                ' Like the other value-type members, a missing element reads as 0.
                Return Me.itotalNoOfSRNField
            End Get
            Set
                ' Negative counts are accepted, and so are counts that differ from the number of
                ' rows in strAllSrnDetailsRows.
                Me.itotalNoOfSRNField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strAllSrnDetailsRows() As String
            Get
                ' The whole string is returned as received, and callers must split it themselves.
                ' Nothing means a nil or missing element, while "" means an empty one.
                Return Me.strAllSrnDetailsRowsField
            End Get
            Set
                ' Replacing the row string does not update itotalNoOfSRN or any fee total.
                Me.strAllSrnDetailsRowsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IStatus() As Integer
            Get
                ' This is carried as a bare integer, the same as IStatus in the other reply
                ' classes. Its codes are not defined here.
                Return Me.iStatusField
            End Get
            Set
                ' Any Int32 is stored without a range check.
                Me.iStatusField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dto.eforms.business.mydca.dca21.com"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ChargeReturnDDto
        Inherits Object
        
        ''' <summary>
        ''' Reply object holding details of one charge. The same XmlSerializer rules apply as in the
        ''' other reply classes. Only the amount is numeric; all dates and descriptions stay as
        ''' text.
        ''' </summary>
        Private fFinalAmtSecuredField As Double
        
        ''' <summary>
        ''' Backs strDescInstrumentDetails, declared second, right after the secured amount.
        ''' </summary>
        Private strDescInstrumentDetailsField As String
        
        ''' <summary>
        ''' IStatus is third here, between the description and the dates. That is a different
        ''' position from the one it has in the other two reply classes.
        ''' </summary>
        Private iStatusField As Integer
        
        ''' <summary>
        ''' This field and the two date fields after it are plain strings, so no date format is
        ''' parsed or enforced when a reply is read.
        ''' </summary>
        Private strChargeCreatDateField As String
        
        ''' <summary>
        ''' Backs the last-modified date, fifth in declaration order.
        ''' </summary>
        Private strChargeLstModDateField As String
        
        ''' <summary>
        ''' Backs the instrument date, sixth in declaration order, just before the foreign-currency
        ''' details.
        ''' </summary>
        Private strDateInstrumentField As String
        
        ''' <summary>
        ''' The details of an amount secured in foreign currency are free text, separate from the
        ''' Double amount. Nothing links or converts the two.
        ''' </summary>
        Private strAmtSecFrgnDtlsField As String
        
        '''<remarks/>
        Public Property FFinalAmtSecured() As Double
            Get
                ' The secured amount is a Double, which holds whole numbers exactly only up to
                ' 2^53. For example, 9007199254740993 is stored as 9007199254740992. Fractional
                ' amounts carry the usual binary rounding, such as 0.1 + 0.2 giving
                ' 0.30000000000000004.
                Return Me.fFinalAmtSecuredField
            End Get
            Set
                ' Any Double is accepted, including negatives, NaN and infinity. XmlSerializer
                ' writes the last two as "NaN" and "INF".
                Me.fFinalAmtSecuredField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strDescInstrumentDetails() As String
            Get
                ' The description is stored as received. Nothing limits its length or content.
                Return Me.strDescInstrumentDetailsField
            End Get
            Set
                ' A long or multi-line description is stored whole. XmlSerializer escapes
                ' characters such as < and & when it writes the element.
                Me.strDescInstrumentDetailsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IStatus() As Integer
            Get
                ' Returns 0 when the reply had no IStatus element, which is the same value a real
                ' status of 0 gives.
                Return Me.iStatusField
            End Get
            Set
                ' Any Int32 is accepted. The value is not checked against any list of codes.
                Me.iStatusField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strChargeCreatDate() As String
            Get
                ' Dates are strings, so comparing or sorting them uses text order. This matches
                ' calendar order only when the text puts the year first with fixed-width parts.
                Return Me.strChargeCreatDateField
            End Get
            Set
                ' The text is stored in whatever format it arrives in. Nothing converts it to
                ' DateTime.
                Me.strChargeCreatDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strChargeLstModDate() As String
            Get
                ' Nothing checks that the last-modified date falls on or after the creation date.
                ' Both are stored exactly as received.
                Return Me.strChargeLstModDateField
            End Get
            Set
                ' Setting this leaves strChargeCreatDate unchanged.
                Me.strChargeLstModDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strDateInstrument() As String
            Get
                ' Like the other dates, a nil or missing element gives Nothing and an empty
                ' element gives "".
                Return Me.strDateInstrumentField
            End Get
            Set
                ' The text is stored with no check that it parses as a date.
                Me.strDateInstrumentField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strAmtSecFrgnDtls() As String
            Get
                ' Only the details text is returned. The numeric amount has to be read from
                ' FFinalAmtSecured.
                Return Me.strAmtSecFrgnDtlsField
            End Get
            Set
                ' Setting this does not change FFinalAmtSecured.
                Me.strAmtSecFrgnDtlsField = value
            End Set
        End Property
    End Class
End Namespace
