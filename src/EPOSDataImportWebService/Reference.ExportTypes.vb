' Defines the data shapes exchanged with an XML web service for export and import calls:
' per-location, per-date sales totals, employee records, transaction-file outcomes and receipt
' lists. Most of these are wrapped in a result object that carries an error flag, an error message
' and usually an array of records. Each class is a bag of private backing fields behind public
' read/write properties. The XmlSerializer writes those properties as elements named exactly like
' the properties, in the namespace set by each XmlTypeAttribute. No member validates or computes
' anything, so a caller sees what arrived on the wire, with type defaults for missing elements.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace EPOSDataImportWebService
    
    ''' <summary>
    ''' These attributes recur on every class here. GeneratedCode marks the type as tool-produced.
    ''' Serializable lets runtime serializers copy the private fields. DebuggerStepThrough makes the
    ''' debugger step over the trivial accessors, and DesignerCategory("code") opens the file as
    ''' code rather than in a designer. XmlType places the type in the service's XML namespace,
    ''' which must match what the service sends. If it does not, the XmlSerializer ignores the
    ''' elements on read and every property keeps its default.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.example/")>  _
    Public Class cQuinyxExportSalesRec
        
        ''' <summary>
        ''' Long is 64-bit, so this maps to xs:long, and a count such as 3000000000, above
        ''' Integer.MaxValue, still fits. When the element is absent the field stays 0, which cannot
        ''' be told apart from a zero the service actually sent.
        ''' </summary>
        Private m_lRecordsToBeExportedField As Long
        
        ''' <summary>
        ''' Double holds binary fractions, so an amount such as 0.1 is not stored exactly, and 0.1 +
        ''' 0.2 gives 0.30000000000000004. Two totals that should agree can therefore differ in
        ''' their last digits, and equality tests between them need a tolerance. An absent element
        ''' leaves 0.0.
        ''' </summary>
        Private m_dTotalVatField As Double
        
        Private m_dTotalAdjField As Double
        
        Private m_dTotalServiceChgField As Double
        
        ''' <summary>
        ''' No code here relates gross to VAT, adjustments or service charge. Each total is an
        ''' independent value exactly as deserialized, so any rule linking them must be checked by
        ''' the consumer, not assumed from this class.
        ''' </summary>
        Private m_dTotalGrossField As Double
        
        ''' <summary>
        ''' A String left as Nothing is omitted from the serialized XML, while an empty string is
        ''' written as an empty element. On read the reverse holds: Nothing means the element was
        ''' missing, and "" means it was present but blank.
        ''' </summary>
        Private m_szLocationField As String
        
        ''' <summary>
        ''' Date is a value type and can never be Nothing. An unset or missing date is
        ''' DateTime.MinValue, written as 0001-01-01T00:00:00. A Date whose Kind is Unspecified is
        ''' written without a time-zone offset, so the zone is left to the reader's interpretation.
        ''' </summary>
        Private m_dtDateField As Date
        
        '''<remarks/>
        Public Property m_lRecordsToBeExported() As Long
            Get
                ' Getters return the stored field with no conversion, rounding or defaulting. What
                ' a caller reads is exactly what was set or deserialized, including 0, MinValue or
                ' Nothing.
                Return Me.m_lRecordsToBeExportedField
            End Get
            Set
                ' Setters accept any value, including negative counts or totals. No range, sign or
                ' consistency check exists anywhere in these classes.
                Me.m_lRecordsToBeExportedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dTotalVat() As Double
            Get
                Return Me.m_dTotalVatField
            End Get
            Set
                Me.m_dTotalVatField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dTotalAdj() As Double
            Get
                Return Me.m_dTotalAdjField
            End Get
            Set
                Me.m_dTotalAdjField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dTotalServiceChg() As Double
            Get
                Return Me.m_dTotalServiceChgField
            End Get
            Set
                Me.m_dTotalServiceChgField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dTotalGross() As Double
            Get
                Return Me.m_dTotalGrossField
            End Get
            Set
                Me.m_dTotalGrossField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szLocation() As String
            Get
                ' Returns the stored reference, which is Nothing whenever the location element was
                ' absent from the response. Any string operation on it, such as Trim, needs a
                ' Nothing check first.
                Return Me.m_szLocationField
            End Get
            Set
                Me.m_szLocationField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dtDate() As Date
            Get
                Return Me.m_dtDateField
            End Get
            Set
                Me.m_dtDateField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.example/")>  _
    Public Class cExportQuinyxSalesResult
        
        ''' <summary>
        ''' Flag, message and record array are three separate properties with no code linking them.
        ''' A True flag with a Nothing message, or False with a filled message, are both
        ''' representable, so each property has to be read on its own terms.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        ''' <summary>
        ''' Holds whatever text the service sent, unchanged. Nothing means no element was present,
        ''' which is not the same as an empty message element, and that reads as "".
        ''' </summary>
        Private m_szErrorField As String
        
        ''' <summary>
        ''' Serialized as a wrapper element named m_arrRecs containing one cQuinyxExportSalesRec
        ''' child per entry. Nothing omits the wrapper and reads back as Nothing, whereas a
        ''' zero-length array writes an empty wrapper and reads back as an empty array. Loops must
        ''' therefore guard against Nothing before using Length.
        ''' </summary>
        Private m_arrRecsField() As cQuinyxExportSalesRec
        
        '''<remarks/>
        Public Property m_bError() As Boolean
            Get
                Return Me.m_bErrorField
            End Get
            Set
                Me.m_bErrorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szError() As String
            Get
                Return Me.m_szErrorField
            End Get
            Set
                Me.m_szErrorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_arrRecs() As cQuinyxExportSalesRec()
            Get
                ' Returns the array reference itself. Assigning to an element of the returned
                ' array, for example recs(0) = other, changes what this result holds, because
                ' arrays are reference types.
                Return Me.m_arrRecsField
            End Get
            Set
                ' Stores the caller's array reference without copying it. Later changes the caller
                ' makes to that array's elements show up in this result as well.
                Me.m_arrRecsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.example/")>  _
    Public Class cFourthEmployeeRec
        
        ''' <summary>
        ''' A flat employee record in which every property becomes one child element, named after
        ''' the property. Renaming a property therefore changes the element name, and a response
        ''' using the old name would no longer populate it. Renaming a private field only changes
        ''' the runtime-serialized form, not the XML.
        ''' </summary>
        Private m_szEmployeeIDField As String
        
        Private m_szInternal_IDField As String
        
        Private m_szNI_NumberField As String
        
        Private m_szFirst_NameField As String
        
        Private m_szMiddle_NameField As String
        
        Private m_szLast_NameField As String
        
        Private m_szNickNameField As String
        
        ''' <summary>
        ''' Stored as a full Date, so any time-of-day part sent by the service is kept. Comparisons
        ''' by calendar day should use the .Date part; otherwise 1990-05-01T00:00 and
        ''' 1990-05-01T12:00 compare unequal.
        ''' </summary>
        Private m_dtDate_of_BirthField As Date
        
        Private m_szGenderField As String
        
        Private m_szAddress1Field As String
        
        Private m_szAddress2Field As String
        
        Private m_szAddress3Field As String
        
        Private m_szAddress4Field As String
        
        Private m_szTownField As String
        
        Private m_szCountyField As String
        
        Private m_szCountryField As String
        
        Private m_szPostcodeField As String
        
        Private m_szHome_PhoneField As String
        
        Private m_szWork_PhoneField As String
        
        Private m_szMobile_PhoneField As String
        
        Private m_szWork_EmailField As String
        
        Private m_szHome_EmailField As String
        
        Private m_szMarital_StatusField As String
        
        ''' <summary>
        ''' Like every Date here, this can never be Nothing. An employee record whose response lacks
        ''' this element will show DateTime.MinValue, year 1, rather than an empty value.
        ''' </summary>
        Private m_dtStart_DateField As Date
        
        ''' <summary>
        ''' Integer maps to xs:int, 32-bit. No unit is recorded for this value anywhere in the
        ''' class, and an absent element reads as 0, the same as a real zero.
        ''' </summary>
        Private m_iLength_of_ServiceField As Integer
        
        Private m_szContractField As String
        
        Private m_szContract_CodeField As String
        
        Private m_szJob_TitleField As String
        
        Private m_szJob_Title_CodeField As String
        
        Private m_szJob_GradeField As String
        
        ''' <summary>
        ''' Another xs:int with a default of 0 when missing. Nothing in this class derives it from
        ''' the start date or from any other property; it holds only what was sent.
        ''' </summary>
        Private m_iTime_In_Current_JobField As Integer
        
        Private m_dtDate_CreatedField As Date
        
        Private m_szUsernameField As String
        
        Private m_szStatusField As String
        
        ''' <summary>
        ''' Because Date cannot be Nothing, a record with no termination still carries some date
        ''' here, and a missing element leaves DateTime.MinValue. A check for "has a termination
        ''' date" must compare against MinValue, not test for Nothing.
        ''' </summary>
        Private m_dtTermination_DateField As Date
        
        Private m_szTermination_ReasonField As String
        
        Private m_szLineManagerEmployeeNumberField As String
        
        Private m_szLineManagerField As String
        
        Private m_szLineManagerEmailField As String
        
        ''' <summary>
        ''' Ten numbered string slots of identical shape follow. Each is serialized under its own
        ''' element name, so the number in the name is part of the XML contract, and values cannot
        ''' be moved between slots without the service seeing a different field.
        ''' </summary>
        Private m_szUD_Group01Field As String
        
        Private m_szUD_Group02Field As String
        
        Private m_szUD_Group03Field As String
        
        Private m_szUD_Group04Field As String
        
        Private m_szUD_Group05Field As String
        
        Private m_szUD_Group06Field As String
        
        Private m_szUD_Group07Field As String
        
        Private m_szUD_Group08Field As String
        
        Private m_szUD_Group09Field As String
        
        Private m_szUD_Group10Field As String
        
        Private m_szLocation_CodeField As String
        
        ''' <summary>
        ''' This property shares its name with the location property on the sales classes, but each
        ''' class is its own XML type. The element names coincide, yet the objects are not
        ''' interchangeable.
        ''' </summary>
        Private m_szLocationField As String
        
        Private m_szSectionField As String
        
        Private m_szDivisionField As String
        
        '''<remarks/>
        Public Property m_szEmployeeID() As String
            Get
                ' Identifiers are held as strings, so leading zeros survive a round trip, for
                ' example "00123" stays "00123". Converting such a value to a number would drop
                ' them and change what is sent back.
                Return Me.m_szEmployeeIDField
            End Get
            Set
                Me.m_szEmployeeIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szInternal_ID() As String
            Get
                Return Me.m_szInternal_IDField
            End Get
            Set
                Me.m_szInternal_IDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szNI_Number() As String
            Get
                Return Me.m_szNI_NumberField
            End Get
            Set
                Me.m_szNI_NumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szFirst_Name() As String
            Get
                ' The getter returns the name exactly as stored, including any surrounding spaces.
                ' Display or matching code must trim or normalise case itself.
                Return Me.m_szFirst_NameField
            End Get
            Set
                Me.m_szFirst_NameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szMiddle_Name() As String
            Get
                Return Me.m_szMiddle_NameField
            End Get
            Set
                Me.m_szMiddle_NameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szLast_Name() As String
            Get
                Return Me.m_szLast_NameField
            End Get
            Set
                Me.m_szLast_NameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szNickName() As String
            Get
                Return Me.m_szNickNameField
            End Get
            Set
                Me.m_szNickNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dtDate_of_Birth() As Date
            Get
                Return Me.m_dtDate_of_BirthField
            End Get
            Set
                Me.m_dtDate_of_BirthField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szGender() As String
            Get
                Return Me.m_szGenderField
            End Get
            Set
                Me.m_szGenderField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szAddress1() As String
            Get
                ' The four numbered address lines, town, county, country and postcode are
                ' independent strings. Any of them may be Nothing when the corresponding element
                ' was absent from the response.
                Return Me.m_szAddress1Field
            End Get
            Set
                Me.m_szAddress1Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szAddress2() As String
            Get
                Return Me.m_szAddress2Field
            End Get
            Set
                Me.m_szAddress2Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szAddress3() As String
            Get
                Return Me.m_szAddress3Field
            End Get
            Set
                Me.m_szAddress3Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szAddress4() As String
            Get
                Return Me.m_szAddress4Field
            End Get
            Set
                Me.m_szAddress4Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szTown() As String
            Get
                Return Me.m_szTownField
            End Get
            Set
                Me.m_szTownField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szCounty() As String
            Get
                Return Me.m_szCountyField
            End Get
            Set
                Me.m_szCountyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szCountry() As String
            Get
                Return Me.m_szCountryField
            End Get
            Set
                Me.m_szCountryField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szPostcode() As String
            Get
                Return Me.m_szPostcodeField
            End Get
            Set
                Me.m_szPostcodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szHome_Phone() As String
            Get
                Return Me.m_szHome_PhoneField
            End Get
            Set
                Me.m_szHome_PhoneField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szWork_Phone() As String
            Get
                Return Me.m_szWork_PhoneField
            End Get
            Set
                Me.m_szWork_PhoneField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szMobile_Phone() As String
            Get
                Return Me.m_szMobile_PhoneField
            End Get
            Set
                Me.m_szMobile_PhoneField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szWork_Email() As String
            Get
                Return Me.m_szWork_EmailField
            End Get
            Set
                Me.m_szWork_EmailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szHome_Email() As String
            Get
                Return Me.m_szHome_EmailField
            End Get
            Set
                Me.m_szHome_EmailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szMarital_Status() As String
            Get
                Return Me.m_szMarital_StatusField
            End Get
            Set
                Me.m_szMarital_StatusField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dtStart_Date() As Date
            Get
                ' Returns DateTime.MinValue for a record whose start date was not sent. Arithmetic
                ' such as Today.Subtract on that value yields a span of roughly two thousand years
                ' rather than an error.
                Return Me.m_dtStart_DateField
            End Get
            Set
                Me.m_dtStart_DateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iLength_of_Service() As Integer
            Get
                Return Me.m_iLength_of_ServiceField
            End Get
            Set
                Me.m_iLength_of_ServiceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szContract() As String
            Get
                Return Me.m_szContractField
            End Get
            Set
                Me.m_szContractField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szContract_Code() As String
            Get
                Return Me.m_szContract_CodeField
            End Get
            Set
                Me.m_szContract_CodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szJob_Title() As String
            Get
                Return Me.m_szJob_TitleField
            End Get
            Set
                Me.m_szJob_TitleField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szJob_Title_Code() As String
            Get
                Return Me.m_szJob_Title_CodeField
            End Get
            Set
                Me.m_szJob_Title_CodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szJob_Grade() As String
            Get
                Return Me.m_szJob_GradeField
            End Get
            Set
                Me.m_szJob_GradeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iTime_In_Current_Job() As Integer
            Get
                Return Me.m_iTime_In_Current_JobField
            End Get
            Set
                Me.m_iTime_In_Current_JobField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dtDate_Created() As Date
            Get
                Return Me.m_dtDate_CreatedField
            End Get
            Set
                Me.m_dtDate_CreatedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szUsername() As String
            Get
                Return Me.m_szUsernameField
            End Get
            Set
                Me.m_szUsernameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szStatus() As String
            Get
                ' Status is free text. No enumeration or allowed-value list constrains it in this
                ' class, so any comparison against expected words must allow for case and spacing
                ' differences.
                Return Me.m_szStatusField
            End Get
            Set
                Me.m_szStatusField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dtTermination_Date() As Date
            Get
                Return Me.m_dtTermination_DateField
            End Get
            Set
                Me.m_dtTermination_DateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szTermination_Reason() As String
            Get
                Return Me.m_szTermination_ReasonField
            End Get
            Set
                Me.m_szTermination_ReasonField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szLineManagerEmployeeNumber() As String
            Get
                ' The manager reference, name and e-mail are three unrelated strings with no code
                ' checking that they describe the same person or that any of them is present.
                Return Me.m_szLineManagerEmployeeNumberField
            End Get
            Set
                Me.m_szLineManagerEmployeeNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szLineManager() As String
            Get
                Return Me.m_szLineManagerField
            End Get
            Set
                Me.m_szLineManagerField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szLineManagerEmail() As String
            Get
                Return Me.m_szLineManagerEmailField
            End Get
            Set
                Me.m_szLineManagerEmailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szUD_Group01() As String
            Get
                Return Me.m_szUD_Group01Field
            End Get
            Set
                Me.m_szUD_Group01Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szUD_Group02() As String
            Get
                Return Me.m_szUD_Group02Field
            End Get
            Set
                Me.m_szUD_Group02Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szUD_Group03() As String
            Get
                Return Me.m_szUD_Group03Field
            End Get
            Set
                Me.m_szUD_Group03Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szUD_Group04() As String
            Get
                Return Me.m_szUD_Group04Field
            End Get
            Set
                Me.m_szUD_Group04Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szUD_Group05() As String
            Get
                Return Me.m_szUD_Group05Field
            End Get
            Set
                Me.m_szUD_Group05Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szUD_Group06() As String
            Get
                Return Me.m_szUD_Group06Field
            End Get
            Set
                Me.m_szUD_Group06Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szUD_Group07() As String
            Get
                Return Me.m_szUD_Group07Field
            End Get
            Set
                Me.m_szUD_Group07Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szUD_Group08() As String
            Get
                Return Me.m_szUD_Group08Field
            End Get
            Set
                Me.m_szUD_Group08Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szUD_Group09() As String
            Get
                Return Me.m_szUD_Group09Field
            End Get
            Set
                Me.m_szUD_Group09Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szUD_Group10() As String
            Get
                Return Me.m_szUD_Group10Field
            End Get
            Set
                Me.m_szUD_Group10Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szLocation_Code() As String
            Get
                ' Location code and location name are separate properties with no lookup between
                ' them. Setting one never updates the other.
                Return Me.m_szLocation_CodeField
            End Get
            Set
                Me.m_szLocation_CodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szLocation() As String
            Get
                Return Me.m_szLocationField
            End Get
            Set
                Me.m_szLocationField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szSection() As String
            Get
                Return Me.m_szSectionField
            End Get
            Set
                Me.m_szSectionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szDivision() As String
            Get
                Return Me.m_szDivisionField
            End Get
            Set
                Me.m_szDivisionField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.example/")>  _
    Public Class cImportEmployeesResult
        
        ''' <summary>
        ''' Result of an employee import call, shaped like the sales results but carrying employee
        ''' records. The error flag and the array are unrelated in code, so a False flag does not
        ''' guarantee that the array is non-Nothing.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' Serialized as an m_arrEmployees wrapper holding one cFourthEmployeeRec element per
        ''' entry. For a response with three employees, Length is 3 and the valid indexes run from 0
        ''' to 2. With the wrapper missing the property is Nothing and Length would throw.
        ''' </summary>
        Private m_arrEmployeesField() As cFourthEmployeeRec
        
        '''<remarks/>
        Public Property m_bError() As Boolean
            Get
                Return Me.m_bErrorField
            End Get
            Set
                Me.m_bErrorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szError() As String
            Get
                Return Me.m_szErrorField
            End Get
            Set
                Me.m_szErrorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_arrEmployees() As cFourthEmployeeRec()
            Get
                ' Returns the array reference directly. Sorting or replacing entries in the
                ' returned array reorders or replaces them inside this result too.
                Return Me.m_arrEmployeesField
            End Get
            Set
                Me.m_arrEmployeesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.example/")>  _
    Public Class cTransactionExportResult
        
        ''' <summary>
        ''' Unlike the other results, this carries no record array, only the error pair and a file
        ''' name string. A new instance starts with False, Nothing and Nothing.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' Holds the name exactly as the service sent it. This class neither builds nor checks a
        ''' path, and Nothing here means the element was absent.
        ''' </summary>
        Private m_szFileNameField As String
        
        '''<remarks/>
        Public Property m_bError() As Boolean
            Get
                Return Me.m_bErrorField
            End Get
            Set
                Me.m_bErrorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szError() As String
            Get
                Return Me.m_szErrorField
            End Get
            Set
                Me.m_szErrorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szFileName() As String
            Get
                Return Me.m_szFileNameField
            End Get
            Set
                Me.m_szFileNameField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.example/")>  _
    Public Class cDoExportResult
        
        ''' <summary>
        ''' The smallest result shape, holding only a flag and a message. A freshly constructed
        ''' instance reads False with a Nothing message, so an unset result looks the same as a
        ''' success with no text.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        '''<remarks/>
        Public Property m_bError() As Boolean
            Get
                Return Me.m_bErrorField
            End Get
            Set
                Me.m_bErrorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szError() As String
            Get
                ' Returns the raw message string, which may be Nothing even when the flag is True,
                ' since nothing here requires a message to accompany an error.
                Return Me.m_szErrorField
            End Get
            Set
                Me.m_szErrorField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.example/")>  _
    Public Class cExportGenericSalesRec
        
        ''' <summary>
        ''' Same totals-per-location-and-date layout as cExportSalesRec, plus a comp value and an
        ''' export reference string. It is a distinct XML type, so instances of the two classes
        ''' cannot be assigned to each other.
        ''' </summary>
        Private m_lRecordsToBeExportedField As Long
        
        Private m_dTotalVatField As Double
        
        Private m_dTotalAdjField As Double
        
        ''' <summary>
        ''' An extra Double total defaulting to 0.0 when absent. Like the other totals it is not
        ''' combined with gross or VAT anywhere in this class.
        ''' </summary>
        Private m_dCompValField As Double
        
        Private m_dTotalServiceChgField As Double
        
        Private m_dTotalGrossField As Double
        
        Private m_szLocationField As String
        
        ''' <summary>
        ''' The export reference string is kept exactly as sent. A Nothing value shows that the
        ''' element was missing from the response, while "" shows that it was present and empty.
        ''' </summary>
        Private m_szExportRefField As String
        
        Private m_dtDateField As Date
        
        '''<remarks/>
        Public Property m_lRecordsToBeExported() As Long
            Get
                Return Me.m_lRecordsToBeExportedField
            End Get
            Set
                Me.m_lRecordsToBeExportedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dTotalVat() As Double
            Get
                Return Me.m_dTotalVatField
            End Get
            Set
                Me.m_dTotalVatField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dTotalAdj() As Double
            Get
                Return Me.m_dTotalAdjField
            End Get
            Set
                Me.m_dTotalAdjField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dCompVal() As Double
            Get
                Return Me.m_dCompValField
            End Get
            Set
                Me.m_dCompValField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dTotalServiceChg() As Double
            Get
                Return Me.m_dTotalServiceChgField
            End Get
            Set
                Me.m_dTotalServiceChgField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dTotalGross() As Double
            Get
                Return Me.m_dTotalGrossField
            End Get
            Set
                Me.m_dTotalGrossField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szLocation() As String
            Get
                Return Me.m_szLocationField
            End Get
            Set
                Me.m_szLocationField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szExportRef() As String
            Get
                Return Me.m_szExportRefField
            End Get
            Set
                Me.m_szExportRefField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dtDate() As Date
            Get
                Return Me.m_dtDateField
            End Get
            Set
                Me.m_dtDateField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.example/")>  _
    Public Class cGenericSalesExportResult
        
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' Array of cExportGenericSalesRec, serialized as an m_arrRecs wrapper with one child per
        ''' record. It has the same Nothing-versus-empty distinction as the other result arrays, so
        ''' a loop must test for Nothing first.
        ''' </summary>
        Private m_arrRecsField() As cExportGenericSalesRec
        
        '''<remarks/>
        Public Property m_bError() As Boolean
            Get
                Return Me.m_bErrorField
            End Get
            Set
                Me.m_bErrorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szError() As String
            Get
                Return Me.m_szErrorField
            End Get
            Set
                Me.m_szErrorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_arrRecs() As cExportGenericSalesRec()
            Get
                Return Me.m_arrRecsField
            End Get
            Set
                Me.m_arrRecsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.example/")>  _
    Public Class cExportSalesRec
        
        ''' <summary>
        ''' Member for member identical to cQuinyxExportSalesRec, yet declared as a separate type.
        ''' Moving data between the two requires copying each property, since no conversion is
        ''' defined between them.
        ''' </summary>
        Private m_lRecordsToBeExportedField As Long
        
        Private m_dTotalVatField As Double
        
        Private m_dTotalAdjField As Double
        
        Private m_dTotalServiceChgField As Double
        
        Private m_dTotalGrossField As Double
        
        Private m_szLocationField As String
        
        ''' <summary>
        ''' A value-type Date defaulting to DateTime.MinValue. Grouping records by this date will
        ''' gather every record that lacked the element under year 1.
        ''' </summary>
        Private m_dtDateField As Date
        
        '''<remarks/>
        Public Property m_lRecordsToBeExported() As Long
            Get
                Return Me.m_lRecordsToBeExportedField
            End Get
            Set
                Me.m_lRecordsToBeExportedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dTotalVat() As Double
            Get
                Return Me.m_dTotalVatField
            End Get
            Set
                Me.m_dTotalVatField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dTotalAdj() As Double
            Get
                Return Me.m_dTotalAdjField
            End Get
            Set
                Me.m_dTotalAdjField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dTotalServiceChg() As Double
            Get
                Return Me.m_dTotalServiceChgField
            End Get
            Set
                Me.m_dTotalServiceChgField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dTotalGross() As Double
            Get
                Return Me.m_dTotalGrossField
            End Get
            Set
                Me.m_dTotalGrossField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szLocation() As String
            Get
                Return Me.m_szLocationField
            End Get
            Set
                Me.m_szLocationField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dtDate() As Date
            Get
                Return Me.m_dtDateField
            End Get
            Set
                Me.m_dtDateField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.example/")>  _
    Public Class cExportSalesResult
        
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' Holds cExportSalesRec entries. Because arrays are fixed-size, adding a record means
        ''' building a new array, for example with ReDim Preserve, and assigning it back through the
        ''' setter.
        ''' </summary>
        Private m_arrRecsField() As cExportSalesRec
        
        '''<remarks/>
        Public Property m_bError() As Boolean
            Get
                Return Me.m_bErrorField
            End Get
            Set
                Me.m_bErrorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szError() As String
            Get
                Return Me.m_szErrorField
            End Get
            Set
                Me.m_szErrorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_arrRecs() As cExportSalesRec()
            Get
                Return Me.m_arrRecsField
            End Get
            Set
                Me.m_arrRecsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.example/")>  _
    Public Class cSelimaTAExportDayResult
        
        ''' <summary>
        ''' A per-day entry with no totals and no error fields of its own. Any error for the batch
        ''' is reported only on the enclosing cSelimaTAExportResult.
        ''' </summary>
        Private m_szLocationField As String
        
        Private m_dtDateField As Date
        
        ''' <summary>
        ''' A 64-bit count that defaults to 0 when the element is absent. No code ties it to any
        ''' array length elsewhere, so it is not a reliable index bound.
        ''' </summary>
        Private m_lRecordsToBeExportedField As Long
        
        '''<remarks/>
        Public Property m_szLocation() As String
            Get
                Return Me.m_szLocationField
            End Get
            Set
                Me.m_szLocationField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dtDate() As Date
            Get
                Return Me.m_dtDateField
            End Get
            Set
                Me.m_dtDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lRecordsToBeExported() As Long
            Get
                Return Me.m_lRecordsToBeExportedField
            End Get
            Set
                Me.m_lRecordsToBeExportedField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.example/")>  _
    Public Class cSelimaTAExportResult
        
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' Serialized as an m_arrRecs wrapper of cSelimaTAExportDayResult elements. A zero-length
        ''' array and Nothing round-trip differently, to an empty wrapper and to no element
        ''' respectively.
        ''' </summary>
        Private m_arrRecsField() As cSelimaTAExportDayResult
        
        '''<remarks/>
        Public Property m_bError() As Boolean
            Get
                Return Me.m_bErrorField
            End Get
            Set
                Me.m_bErrorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szError() As String
            Get
                Return Me.m_szErrorField
            End Get
            Set
                Me.m_szErrorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_arrRecs() As cSelimaTAExportDayResult()
            Get
                Return Me.m_arrRecsField
            End Get
            Set
                Me.m_arrRecsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.example/")>  _
    Public Class cExportSelimaSalesRec
        
        Private m_lRecordsToBeExportedField As Long
        
        ''' <summary>
        ''' A plain Integer with no enumeration, range or lookup attached in this class. Any meaning
        ''' given to particular values lives outside these types, and an absent element reads as 0.
        ''' </summary>
        Private m_iExportTypeUsedField As Integer
        
        Private m_dTotalVatField As Double
        
        Private m_dTotalAdjField As Double
        
        Private m_dTotalServiceChgField As Double
        
        Private m_dTotalGrossField As Double
        
        ''' <summary>
        ''' A further Double total, present only on this record type. It defaults to 0.0 and is not
        ''' added into or subtracted from gross here.
        ''' </summary>
        Private m_dTotalTipsField As Double
        
        Private m_szLocationField As String
        
        Private m_dtDateField As Date
        
        '''<remarks/>
        Public Property m_lRecordsToBeExported() As Long
            Get
                Return Me.m_lRecordsToBeExportedField
            End Get
            Set
                Me.m_lRecordsToBeExportedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iExportTypeUsed() As Integer
            Get
                Return Me.m_iExportTypeUsedField
            End Get
            Set
                Me.m_iExportTypeUsedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dTotalVat() As Double
            Get
                Return Me.m_dTotalVatField
            End Get
            Set
                Me.m_dTotalVatField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dTotalAdj() As Double
            Get
                Return Me.m_dTotalAdjField
            End Get
            Set
                Me.m_dTotalAdjField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dTotalServiceChg() As Double
            Get
                Return Me.m_dTotalServiceChgField
            End Get
            Set
                Me.m_dTotalServiceChgField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dTotalGross() As Double
            Get
                Return Me.m_dTotalGrossField
            End Get
            Set
                Me.m_dTotalGrossField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dTotalTips() As Double
            Get
                Return Me.m_dTotalTipsField
            End Get
            Set
                Me.m_dTotalTipsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szLocation() As String
            Get
                Return Me.m_szLocationField
            End Get
            Set
                Me.m_szLocationField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dtDate() As Date
            Get
                Return Me.m_dtDateField
            End Get
            Set
                Me.m_dtDateField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.example/")>  _
    Public Class cExportSelimaSalesResult
        
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' Array of cExportSelimaSalesRec. Like the other result arrays it can be Nothing, empty or
        ''' populated, and only the populated case is safe to index without a check.
        ''' </summary>
        Private m_arrRecsField() As cExportSelimaSalesRec
        
        '''<remarks/>
        Public Property m_bError() As Boolean
            Get
                Return Me.m_bErrorField
            End Get
            Set
                Me.m_bErrorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szError() As String
            Get
                Return Me.m_szErrorField
            End Get
            Set
                Me.m_szErrorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_arrRecs() As cExportSelimaSalesRec()
            Get
                Return Me.m_arrRecsField
            End Get
            Set
                Me.m_arrRecsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.example/")>  _
    Public Class cExportSelimaRes
        
        ''' <summary>
        ''' Composite result holding two nested results beside its own flag and message. That gives
        ''' three independent error flags, and an outer False says nothing about the inner ones.
        ''' </summary>
        Private m_objSalesField As cExportSelimaSalesResult
        
        ''' <summary>
        ''' Nothing when its element was absent. Reading m_objTA.m_arrRecs(0) therefore needs checks
        ''' on the object, the array and its Length, in that order.
        ''' </summary>
        Private m_objTAField As cSelimaTAExportResult
        
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        '''<remarks/>
        Public Property m_objSales() As cExportSelimaSalesResult
            Get
                ' Returns the nested result object by reference. Setting properties on the
                ' returned object changes the state held by this composite.
                Return Me.m_objSalesField
            End Get
            Set
                Me.m_objSalesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_objTA() As cSelimaTAExportResult
            Get
                Return Me.m_objTAField
            End Get
            Set
                Me.m_objTAField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bError() As Boolean
            Get
                Return Me.m_bErrorField
            End Get
            Set
                Me.m_bErrorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szError() As String
            Get
                Return Me.m_szErrorField
            End Get
            Set
                Me.m_szErrorField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.example/")>  _
    Public Class cGetReceiptsListResult
        
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' Holds cReportingTransRec entries under an m_arrTransactions wrapper element. The same
        ''' rule applies as for the other arrays: Nothing when the wrapper is missing, empty when it
        ''' is present with no children.
        ''' </summary>
        Private m_arrTransactionsField() As cReportingTransRec
        
        '''<remarks/>
        Public Property m_bError() As Boolean
            Get
                Return Me.m_bErrorField
            End Get
            Set
                Me.m_bErrorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szError() As String
            Get
                Return Me.m_szErrorField
            End Get
            Set
                Me.m_szErrorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_arrTransactions() As cReportingTransRec()
            Get
                ' Returns the transaction array reference itself, so callers iterating it should
                ' expect Nothing as well as zero-length arrays.
                Return Me.m_arrTransactionsField
            End Get
            Set
                Me.m_arrTransactionsField = value
            End Set
        End Property
    End Class
End Namespace
