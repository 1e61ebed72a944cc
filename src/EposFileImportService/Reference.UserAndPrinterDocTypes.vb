' Holds plain data records and result envelopes that XmlSerializer reads and writes in one fixed
' XML namespace, and each private field ending in Field backs a public read/write property of the
' same name without that suffix. The envelopes nest the records: backup results hold per-entry
' results; the sales-group, cPlusRec, user, location, printer-document and weather envelopes hold
' arrays of their record types; and a printer document holds lines that in turn hold columns. No
' member holds logic or validation, so every rule about values lives in the code that fills or
' reads them. Outcome is reported in several shapes, such as a Boolean flag with text, an enum
' status with text, or per-entry flags, and readers must check the field each type actually
' carries.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace EposFileImportService
    
    ''' <summary>
    ''' One backup entry. Each public property maps to a child element of the same name in the
    ''' namespace given by XmlType, so renaming a property changes the XML and the other side stops
    ''' filling it. DebuggerStepThrough makes the debugger step over these accessors, and
    ''' DesignerCategory("code") opens the type as code rather than in a designer. Serializable
    ''' covers runtime serialization, which works on the private fields, so their names matter there
    ''' too.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.jalnodex.co.uk/FileImportService")>  _
    Public Class cBackUpFileResult
        
        ''' <summary>
        ''' When the XML has no such element the value stays Nothing rather than an empty string, so
        ''' test it with String.IsNullOrEmpty before use.
        ''' </summary>
        Private m_szDatabaseField As String
        
        ''' <summary>
        ''' Free text with nothing tying it to m_bComplete, so an entry may carry text while
        ''' complete, or none while not complete.
        ''' </summary>
        Private m_szErrorField As String
        
        ''' <summary>
        ''' Boolean fields start as False, so an entry whose XML lacks this element reads as not
        ''' complete instead of failing to load.
        ''' </summary>
        Private m_bCompleteField As Boolean
        
        ''' <summary>
        ''' A missing element leaves 0. As a Double it holds binary fractions, so adding 0.1 three
        ''' times gives 0.30000000000000004; round before showing or comparing.
        ''' </summary>
        Private m_dDurationMinsField As Double
        
        Private m_szBackUpFileField As String
        
        ''' <summary>
        ''' Kept apart from m_bComplete and m_szBackUpFile; no code here makes them agree, so each
        ''' must be checked on its own.
        ''' </summary>
        Private m_bFileMoveOKField As Boolean
        
        ''' <summary>
        ''' XmlSerializer binds to this public property, not to the private field, and needs both
        ''' Get and Set to read the value back.
        ''' </summary>
        Public Property m_szDatabase() As String
            Get
                Return Me.m_szDatabaseField
            End Get
            Set
                ' Stores the reference exactly as given, with no trimming, length limit or Nothing
                ' check.
                Me.m_szDatabaseField = value
            End Set
        End Property
        
        Public Property m_szError() As String
            Get
                Return Me.m_szErrorField
            End Get
            Set
                Me.m_szErrorField = value
            End Set
        End Property
        
        Public Property m_bComplete() As Boolean
            Get
                Return Me.m_bCompleteField
            End Get
            Set
                Me.m_bCompleteField = value
            End Set
        End Property
        
        Public Property m_dDurationMins() As Double
            Get
                Return Me.m_dDurationMinsField
            End Get
            Set
                Me.m_dDurationMinsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text as sent; nothing here checks it as a path, so validate it before using it to touch
        ''' the file system.
        ''' </summary>
        Public Property m_szBackUpFile() As String
            Get
                Return Me.m_szBackUpFileField
            End Get
            Set
                Me.m_szBackUpFileField = value
            End Set
        End Property
        
        Public Property m_bFileMoveOK() As Boolean
            Get
                Return Me.m_bFileMoveOKField
            End Get
            Set
                Me.m_bFileMoveOKField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps a list of cBackUpFileResult entries with no overall success flag, so a caller judges
    ''' the outcome by walking the entries.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.jalnodex.co.uk/FileImportService")>  _
    Public Class cBackUpResult
        
        ''' <summary>
        ''' The array travels as a wrapper element named m_arrResults with one cBackUpFileResult
        ''' child per item, in array order. A missing wrapper leaves Nothing and an empty one gives
        ''' a zero-length array, so guard both cases before a For Each.
        ''' </summary>
        Private m_arrResultsField() As cBackUpFileResult
        
        ''' <summary>
        ''' Returns the stored array itself, not a copy, so changing an item through the returned
        ''' array changes this object too.
        ''' </summary>
        Public Property m_arrResults() As cBackUpFileResult()
            Get
                Return Me.m_arrResultsField
            End Get
            Set
                ' Replaces the whole array reference; existing items are not merged with the new
                ' ones.
                Me.m_arrResultsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Reports status as an eNumErrorStatus value plus text, unlike the envelopes with m_bError, so
    ''' callers test the enum rather than a Boolean.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.jalnodex.co.uk/FileImportService")>  _
    Public Class cUpdateCallSystemResult
        
        ''' <summary>
        ''' An enum field starts at the numeric value 0, so if the XML omits it the status reads as
        ''' whichever eNumErrorStatus member has that value.
        ''' </summary>
        Private m_eStatusField As eNumErrorStatus
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' The serializer writes the member name, not its number; a name the reading side does not
        ''' know makes the read fail, so both sides must keep the same member names.
        ''' </summary>
        Public Property m_eStatus() As eNumErrorStatus
            Get
                Return Me.m_eStatusField
            End Get
            Set
                Me.m_eStatusField = value
            End Set
        End Property
        
        Public Property m_szError() As String
            Get
                Return Me.m_szErrorField
            End Get
            Set
                Me.m_szErrorField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One sales group: a numeric key and its text, written as child elements in the property order
    ''' below.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.jalnodex.co.uk/FileImportService")>  _
    Public Class cSalesGroupRec
        
        ''' <summary>
        ''' VB Long is 64 bits and maps to xs:long. A value such as 3,000,000,000 fits here but
        ''' overflows an Integer, and Option Strict On makes any such narrowing copy need an
        ''' explicit conversion.
        ''' </summary>
        Private m_lSalesGroupField As Long
        
        Private m_szDescriptionField As String
        
        ''' <summary>
        ''' Text that is not an integer, or that exceeds the 64-bit range, makes the whole read fail
        ''' rather than leaving this at 0.
        ''' </summary>
        Public Property m_lSalesGroup() As Long
            Get
                Return Me.m_lSalesGroupField
            End Get
            Set
                Me.m_lSalesGroupField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing when the element is absent from the XML.
        ''' </summary>
        Public Property m_szDescription() As String
            Get
                Return Me.m_szDescriptionField
            End Get
            Set
                Me.m_szDescriptionField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Envelope with a Boolean failure flag, message text and the group list; the same three-part
    ''' shape recurs in several envelopes below.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.jalnodex.co.uk/FileImportService")>  _
    Public Class cGetSalesGroupsResult
        
        ''' <summary>
        ''' False by default, so a reply missing this element reads as success; check
        ''' m_arrSalesGroups for Nothing as well.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' Items appear as cSalesGroupRec child elements inside an m_arrSalesGroups wrapper; the
        ''' field is Nothing if the wrapper is missing.
        ''' </summary>
        Private m_arrSalesGroupsField() As cSalesGroupRec
        
        Public Property m_bError() As Boolean
            Get
                Return Me.m_bErrorField
            End Get
            Set
                Me.m_bErrorField = value
            End Set
        End Property
        
        Public Property m_szError() As String
            Get
                Return Me.m_szErrorField
            End Get
            Set
                Me.m_szErrorField = value
            End Set
        End Property
        
        Public Property m_arrSalesGroups() As cSalesGroupRec()
            Get
                Return Me.m_arrSalesGroupsField
            End Get
            Set
                Me.m_arrSalesGroupsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One cPlusRec item: a 64-bit number, a description and a Double price.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.jalnodex.co.uk/FileImportService")>  _
    Public Class cPlusRec
        
        ''' <summary>
        ''' Parsed as xs:long, so text that is not a whole number makes the read fail.
        ''' </summary>
        Private m_lPluNoField As Long
        
        Private m_szDescriptionField As String
        
        ''' <summary>
        ''' Price held as Double: 3 items at 0.1 sum to 0.30000000000000004, so convert to Decimal
        ''' or round to the currency's places before totals or equality tests.
        ''' </summary>
        Private m_dPriceField As Double
        
        Public Property m_lPluNo() As Long
            Get
                Return Me.m_lPluNoField
            End Get
            Set
                Me.m_lPluNoField = value
            End Set
        End Property
        
        Public Property m_szDescription() As String
            Get
                Return Me.m_szDescriptionField
            End Get
            Set
                Me.m_szDescriptionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the stored Double unrounded; formatting for display is left to the caller.
        ''' </summary>
        Public Property m_dPrice() As Double
            Get
                Return Me.m_dPriceField
            End Get
            Set
                Me.m_dPriceField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Same flag, text and array shape as cGetSalesGroupsResult, here carrying cPlusRec items.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.jalnodex.co.uk/FileImportService")>  _
    Public Class cGetPlusResult
        
        ''' <summary>
        ''' False when absent, so a reply without it reads as success.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' Items appear as cPlusRec child elements in the m_arrPlus wrapper, in the order they were
        ''' written.
        ''' </summary>
        Private m_arrPlusField() As cPlusRec
        
        Public Property m_bError() As Boolean
            Get
                Return Me.m_bErrorField
            End Get
            Set
                Me.m_bErrorField = value
            End Set
        End Property
        
        Public Property m_szError() As String
            Get
                Return Me.m_szErrorField
            End Get
            Set
                Me.m_szErrorField = value
            End Set
        End Property
        
        Public Property m_arrPlus() As cPlusRec()
            Get
                Return Me.m_arrPlusField
            End Get
            Set
                Me.m_arrPlusField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Flag and text plus codes held as plain strings, with nothing here linking them to a cPlusRec
    ''' number.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.jalnodex.co.uk/FileImportService")>  _
    Public Class cGetPlusBarCodeResult
        
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' String items travel as child elements named string. Keeping them as text preserves
        ''' leading zeros: parsing 0123 to a number would give 123.
        ''' </summary>
        Private m_arrBarCodesField() As String
        
        Public Property m_bError() As Boolean
            Get
                Return Me.m_bErrorField
            End Get
            Set
                Me.m_bErrorField = value
            End Set
        End Property
        
        Public Property m_szError() As String
            Get
                Return Me.m_szErrorField
            End Get
            Set
                Me.m_szErrorField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing when the wrapper is missing, a zero-length array when it is present but empty.
        ''' </summary>
        Public Property m_arrBarCodes() As String()
            Get
                Return Me.m_arrBarCodesField
            End Get
            Set
                Me.m_arrBarCodesField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Status enum plus text, the same two fields as cUpdateCallSystemResult but a separate type,
    ''' so one cannot be assigned to the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.jalnodex.co.uk/FileImportService")>  _
    Public Class cWebServiceCallResult
        
        ''' <summary>
        ''' Starts at the enum value 0 when the element is missing.
        ''' </summary>
        Private m_eStatusField As eNumErrorStatus
        
        Private m_szErrorField As String
        
        Public Property m_eStatus() As eNumErrorStatus
            Get
                Return Me.m_eStatusField
            End Get
            Set
                Me.m_eStatusField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing when absent; test before concatenating into messages.
        ''' </summary>
        Public Property m_szError() As String
            Get
                Return Me.m_szErrorField
            End Get
            Set
                Me.m_szErrorField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Returns cStockNetUserRec items with an enum status, whereas cListUsersResult returns the
    ''' same item type with a Boolean flag, so code handling both must read different fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.jalnodex.co.uk/FileImportService")>  _
    Public Class cGetStockNetUserListResult
        
        Private m_eStatusField As eNumErrorStatus
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' Shares the cStockNetUserRec item type with cListUsersResult, so one loop body can
        ''' process either array.
        ''' </summary>
        Private m_arrUsersField() As cStockNetUserRec
        
        Public Property m_eStatus() As eNumErrorStatus
            Get
                Return Me.m_eStatusField
            End Get
            Set
                Me.m_eStatusField = value
            End Set
        End Property
        
        Public Property m_szError() As String
            Get
                Return Me.m_szErrorField
            End Get
            Set
                Me.m_szErrorField = value
            End Set
        End Property
        
        Public Property m_arrUsers() As cStockNetUserRec()
            Get
                Return Me.m_arrUsersField
            End Get
            Set
                Me.m_arrUsersField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One user: identifier, description and e-mail, all plain text with no checks.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.jalnodex.co.uk/FileImportService")>  _
    Public Class cStockNetUserRec
        
        ''' <summary>
        ''' Stored as sent; no case folding happens here, so comparisons depend on the
        ''' StringComparison the caller picks.
        ''' </summary>
        Private m_szUSERIDField As String
        
        Private m_szUserDescField As String
        
        ''' <summary>
        ''' No format check; any text, or Nothing, is accepted.
        ''' </summary>
        Private m_szEmailField As String
        
        Public Property m_szUSERID() As String
            Get
                Return Me.m_szUSERIDField
            End Get
            Set
                Me.m_szUSERIDField = value
            End Set
        End Property
        
        Public Property m_szUserDesc() As String
            Get
                Return Me.m_szUserDescField
            End Get
            Set
                Me.m_szUserDescField = value
            End Set
        End Property
        
        Public Property m_szEmail() As String
            Get
                Return Me.m_szEmailField
            End Get
            Set
                Me.m_szEmailField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Boolean-flag variant of the user list; m_bError stays False when the element is missing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.jalnodex.co.uk/FileImportService")>  _
    Public Class cListUsersResult
        
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' Nothing when the wrapper is missing; items are cStockNetUserRec children in array order.
        ''' </summary>
        Private m_arrUsersField() As cStockNetUserRec
        
        Public Property m_bError() As Boolean
            Get
                Return Me.m_bErrorField
            End Get
            Set
                Me.m_bErrorField = value
            End Set
        End Property
        
        Public Property m_szError() As String
            Get
                Return Me.m_szErrorField
            End Get
            Set
                Me.m_szErrorField = value
            End Set
        End Property
        
        Public Property m_arrUsers() As cStockNetUserRec()
            Get
                Return Me.m_arrUsersField
            End Get
            Set
                Me.m_arrUsersField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Outcome only: a failure flag and text, with no record of what was added.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.jalnodex.co.uk/FileImportService")>  _
    Public Class cAddUserResult
        
        ''' <summary>
        ''' False by default, so a missing element reads as success.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        Public Property m_bError() As Boolean
            Get
                Return Me.m_bErrorField
            End Get
            Set
                Me.m_bErrorField = value
            End Set
        End Property
        
        Public Property m_szError() As String
            Get
                Return Me.m_szErrorField
            End Get
            Set
                Me.m_szErrorField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One location: text code, description, a 64-bit default price level and a currency symbol
    ''' string.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.jalnodex.co.uk/FileImportService")>  _
    Public Class cLocationRec
        
        ''' <summary>
        ''' The key is text, so 01 and 1 are different codes and are not equal under a string
        ''' comparison.
        ''' </summary>
        Private m_szCodeField As String
        
        Private m_szDescriptionField As String
        
        ''' <summary>
        ''' Zero when absent, which cannot be told apart from an explicit zero.
        ''' </summary>
        Private m_lDefaultPriceLevelField As Long
        
        ''' <summary>
        ''' A String rather than a Char, so symbols longer than one character fit.
        ''' </summary>
        Private m_szCurrencySymbolField As String
        
        Public Property m_szCode() As String
            Get
                Return Me.m_szCodeField
            End Get
            Set
                Me.m_szCodeField = value
            End Set
        End Property
        
        Public Property m_szDescription() As String
            Get
                Return Me.m_szDescriptionField
            End Get
            Set
                Me.m_szDescriptionField = value
            End Set
        End Property
        
        Public Property m_lDefaultPriceLevel() As Long
            Get
                Return Me.m_lDefaultPriceLevelField
            End Get
            Set
                Me.m_lDefaultPriceLevelField = value
            End Set
        End Property
        
        Public Property m_szCurrencySymbol() As String
            Get
                Return Me.m_szCurrencySymbolField
            End Get
            Set
                Me.m_szCurrencySymbolField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Flag, text and location list, in the same shape as the other list envelopes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.jalnodex.co.uk/FileImportService")>  _
    Public Class cGetLocationsResult
        
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' Nothing when the wrapper is missing; items are cLocationRec children.
        ''' </summary>
        Private m_arrLocationsField() As cLocationRec
        
        Public Property m_bError() As Boolean
            Get
                Return Me.m_bErrorField
            End Get
            Set
                Me.m_bErrorField = value
            End Set
        End Property
        
        Public Property m_szError() As String
            Get
                Return Me.m_szErrorField
            End Get
            Set
                Me.m_szErrorField = value
            End Set
        End Property
        
        Public Property m_arrLocations() As cLocationRec()
            Get
                Return Me.m_arrLocationsField
            End Get
            Set
                Me.m_arrLocationsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Returns rows as raw strings plus a separate field list and count; splitting each row against
    ''' m_szFields is left to the caller.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.jalnodex.co.uk/FileImportService")>  _
    Public Class cGetEftDeviceUpdatesResult
        
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' One string describing the columns; its separator is not defined here, so any parser must
        ''' agree with the writer.
        ''' </summary>
        Private m_szFieldsField As String
        
        ''' <summary>
        ''' One string per row, each as a string child element.
        ''' </summary>
        Private m_arrRecordsField() As String
        
        ''' <summary>
        ''' Set independently of m_arrRecords; nothing here keeps it equal to m_arrRecords.Length,
        ''' so loop on the array length when reading rows.
        ''' </summary>
        Private m_iRecordCountField As Integer
        
        Public Property m_bError() As Boolean
            Get
                Return Me.m_bErrorField
            End Get
            Set
                Me.m_bErrorField = value
            End Set
        End Property
        
        Public Property m_szError() As String
            Get
                Return Me.m_szErrorField
            End Get
            Set
                Me.m_szErrorField = value
            End Set
        End Property
        
        Public Property m_szFields() As String
            Get
                Return Me.m_szFieldsField
            End Get
            Set
                Me.m_szFieldsField = value
            End Set
        End Property
        
        Public Property m_arrRecords() As String()
            Get
                Return Me.m_arrRecordsField
            End Get
            Set
                Me.m_arrRecordsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer count, 0 when absent; values over 2,147,483,647 do not fit and fail the read.
        ''' </summary>
        Public Property m_iRecordCount() As Integer
            Get
                Return Me.m_iRecordCountField
            End Get
            Set
                Me.m_iRecordCountField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The smallest envelope: failure flag and text only.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.jalnodex.co.uk/FileImportService")>  _
    Public Class cResult
        
        ''' <summary>
        ''' False unless the reply sets it.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        Public Property m_bError() As Boolean
            Get
                Return Me.m_bErrorField
            End Get
            Set
                Me.m_bErrorField = value
            End Set
        End Property
        
        Public Property m_szError() As String
            Get
                Return Me.m_szErrorField
            End Get
            Set
                Me.m_szErrorField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Status of one printer document: flag and text, the document number, its stage, a location
    ''' code and a time stamp.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.jalnodex.co.uk/FileImportService")>  _
    Public Class cPrinterDocResult
        
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' 64-bit document number; 0 when absent.
        ''' </summary>
        Private m_lDocIDField As Long
        
        ''' <summary>
        ''' Defaults to the enumPrinterStage value 0; the serializer writes member names, so both
        ''' sides need the same names.
        ''' </summary>
        Private m_ePrinterStageField As enumPrinterStage
        
        Private m_szLocationField As String
        
        ''' <summary>
        ''' Date maps to xs:dateTime. Its Kind decides the offset written: Utc adds Z, Local adds
        ''' the machine offset, Unspecified adds none. A missing element leaves Date.MinValue.
        ''' </summary>
        Private m_dtDateTimeField As Date
        
        Public Property m_bError() As Boolean
            Get
                Return Me.m_bErrorField
            End Get
            Set
                Me.m_bErrorField = value
            End Set
        End Property
        
        Public Property m_szError() As String
            Get
                Return Me.m_szErrorField
            End Get
            Set
                Me.m_szErrorField = value
            End Set
        End Property
        
        Public Property m_lDocID() As Long
            Get
                Return Me.m_lDocIDField
            End Get
            Set
                Me.m_lDocIDField = value
            End Set
        End Property
        
        Public Property m_ePrinterStage() As enumPrinterStage
            Get
                Return Me.m_ePrinterStageField
            End Get
            Set
                Me.m_ePrinterStageField = value
            End Set
        End Property
        
        Public Property m_szLocation() As String
            Get
                Return Me.m_szLocationField
            End Get
            Set
                Me.m_szLocationField = value
            End Set
        End Property
        
        Public Property m_dtDateTime() As Date
            Get
                Return Me.m_dtDateTimeField
            End Get
            Set
                Me.m_dtDateTimeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One column of a printed line: width, text, style flags and justification. Nothing here clips
    ''' or pads m_szText to m_iWidth.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.jalnodex.co.uk/FileImportService")>  _
    Public Class cPrinterCol
        
        ''' <summary>
        ''' Integer width, 0 when absent. A 12-character text with width 8 passes through this class
        ''' unchanged.
        ''' </summary>
        Private m_iWidthField As Integer
        
        Private m_szTextField As String
        
        Private m_bBoldField As Boolean
        
        ''' <summary>
        ''' Independent of m_bBold; both may be True together.
        ''' </summary>
        Private m_bRedField As Boolean
        
        ''' <summary>
        ''' Double width and double height are separate flags, so both may be True at once.
        ''' </summary>
        Private m_bDBLWidthField As Boolean
        
        Private m_bDblHeightField As Boolean
        
        ''' <summary>
        ''' An unknown enumPrinterJustify name in the XML fails the read.
        ''' </summary>
        Private m_eJustifyField As enumPrinterJustify
        
        Public Property m_iWidth() As Integer
            Get
                Return Me.m_iWidthField
            End Get
            Set
                Me.m_iWidthField = value
            End Set
        End Property
        
        Public Property m_szText() As String
            Get
                Return Me.m_szTextField
            End Get
            Set
                Me.m_szTextField = value
            End Set
        End Property
        
        Public Property m_bBold() As Boolean
            Get
                Return Me.m_bBoldField
            End Get
            Set
                Me.m_bBoldField = value
            End Set
        End Property
        
        Public Property m_bRed() As Boolean
            Get
                Return Me.m_bRedField
            End Get
            Set
                Me.m_bRedField = value
            End Set
        End Property
        
        Public Property m_bDBLWidth() As Boolean
            Get
                Return Me.m_bDBLWidthField
            End Get
            Set
                Me.m_bDBLWidthField = value
            End Set
        End Property
        
        Public Property m_bDblHeight() As Boolean
            Get
                Return Me.m_bDblHeightField
            End Get
            Set
                Me.m_bDblHeightField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads and writes the enum member by name; a missing element gives the value 0.
        ''' </summary>
        Public Property m_eJustify() As enumPrinterJustify
            Get
                Return Me.m_eJustifyField
            End Get
            Set
                Me.m_eJustifyField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One printed line, made of its columns in array order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.jalnodex.co.uk/FileImportService")>  _
    Public Class cPrinterLine
        
        ''' <summary>
        ''' The serializer keeps array order, so index 0 is the first cPrinterCol child written.
        ''' Nothing when the line has no wrapper element.
        ''' </summary>
        Private m_arrColsField() As cPrinterCol
        
        Public Property m_arrCols() As cPrinterCol()
            Get
                Return Me.m_arrColsField
            End Get
            Set
                Me.m_arrColsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A whole printer document: number, stage, time stamp, printer number, error text and its
    ''' lines, each line holding its columns.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.jalnodex.co.uk/FileImportService")>  _
    Public Class cPrinterDoc
        
        Private m_lDocIDField As Long
        
        Private m_ePrinterStageField As enumPrinterStage
        
        Private m_dtDateTimeField As Date
        
        ''' <summary>
        ''' 64-bit printer number, 0 when absent.
        ''' </summary>
        Private m_lPrinterNoField As Long
        
        ''' <summary>
        ''' This type has no Boolean flag, so text here is the only error sign it carries; Nothing
        ''' when absent.
        ''' </summary>
        Private m_szErrorTextField As String
        
        ''' <summary>
        ''' Lines in print order as cPrinterLine children; a document with Nothing here has no lines
        ''' to walk.
        ''' </summary>
        Private m_arrLinesField() As cPrinterLine
        
        Public Property m_lDocID() As Long
            Get
                Return Me.m_lDocIDField
            End Get
            Set
                Me.m_lDocIDField = value
            End Set
        End Property
        
        Public Property m_ePrinterStage() As enumPrinterStage
            Get
                Return Me.m_ePrinterStageField
            End Get
            Set
                Me.m_ePrinterStageField = value
            End Set
        End Property
        
        Public Property m_dtDateTime() As Date
            Get
                Return Me.m_dtDateTimeField
            End Get
            Set
                Me.m_dtDateTimeField = value
            End Set
        End Property
        
        Public Property m_lPrinterNo() As Long
            Get
                Return Me.m_lPrinterNoField
            End Get
            Set
                Me.m_lPrinterNoField = value
            End Set
        End Property
        
        Public Property m_szErrorText() As String
            Get
                Return Me.m_szErrorTextField
            End Get
            Set
                Me.m_szErrorTextField = value
            End Set
        End Property
        
        Public Property m_arrLines() As cPrinterLine()
            Get
                Return Me.m_arrLinesField
            End Get
            Set
                Me.m_arrLinesField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Envelope with flag, text and an array of cPrinterDoc, each a full nested document.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.jalnodex.co.uk/FileImportService")>  _
    Public Class cGetPrinterDocResult
        
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' May hold several documents, each keeping its own m_lDocID and m_ePrinterStage.
        ''' </summary>
        Private m_arrPrinterDocsField() As cPrinterDoc
        
        Public Property m_bError() As Boolean
            Get
                Return Me.m_bErrorField
            End Get
            Set
                Me.m_bErrorField = value
            End Set
        End Property
        
        Public Property m_szError() As String
            Get
                Return Me.m_szErrorField
            End Get
            Set
                Me.m_szErrorField = value
            End Set
        End Property
        
        Public Property m_arrPrinterDocs() As cPrinterDoc()
            Get
                Return Me.m_arrPrinterDocsField
            End Get
            Set
                Me.m_arrPrinterDocsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Flag and text only; nothing else is returned.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.jalnodex.co.uk/FileImportService")>  _
    Public Class cSetPrinterDocStatusResult
        
        ''' <summary>
        ''' False by default, so a missing element reads as success.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        Public Property m_bError() As Boolean
            Get
                Return Me.m_bErrorField
            End Get
            Set
                Me.m_bErrorField = value
            End Set
        End Property
        
        Public Property m_szError() As String
            Get
                Return Me.m_szErrorField
            End Get
            Set
                Me.m_szErrorField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Uses m_eErrorCode and m_szLastError rather than m_eStatus and m_szError, plus a string list,
    ''' so shared error handling cannot read it through the same member names.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.jalnodex.co.uk/FileImportService")>  _
    Public Class cStartSQLServicesResult
        
        ''' <summary>
        ''' Enum value 0 when absent.
        ''' </summary>
        Private m_eErrorCodeField As eNumErrorStatus
        
        Private m_szLastErrorField As String
        
        ''' <summary>
        ''' String items; Nothing when the wrapper is missing.
        ''' </summary>
        Private m_arrServicesField() As String
        
        Public Property m_eErrorCode() As eNumErrorStatus
            Get
                Return Me.m_eErrorCodeField
            End Get
            Set
                Me.m_eErrorCodeField = value
            End Set
        End Property
        
        Public Property m_szLastError() As String
            Get
                Return Me.m_szLastErrorField
            End Get
            Set
                Me.m_szLastErrorField = value
            End Set
        End Property
        
        Public Property m_arrServices() As String()
            Get
                Return Me.m_arrServicesField
            End Get
            Set
                Me.m_arrServicesField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Two domain strings, an overall flag, two numbered flag-and-text pairs and a final flag, all
    ''' independent of one another in this class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.jalnodex.co.uk/FileImportService")>  _
    Public Class cPullCompanyResult
        
        ''' <summary>
        ''' False when absent.
        ''' </summary>
        Private m_bUpdatedField As Boolean
        
        Private m_szThisDomainField As String
        
        Private m_szCompanyDomainField As String
        
        ''' <summary>
        ''' Res1 goes with Error1 and Res2 with Error2 by name only; nothing here enforces that
        ''' pairing, so read each pair together.
        ''' </summary>
        Private m_bAddDomainRes1Field As Boolean
        
        Private m_bAddDomainRes2Field As Boolean
        
        Private m_szAddDomainError1Field As String
        
        Private m_szAddDomainError2Field As String
        
        ''' <summary>
        ''' Independent flag; False when missing.
        ''' </summary>
        Private m_bAutoDiscoverDoneField As Boolean
        
        Public Property m_bUpdated() As Boolean
            Get
                Return Me.m_bUpdatedField
            End Get
            Set
                Me.m_bUpdatedField = value
            End Set
        End Property
        
        Public Property m_szThisDomain() As String
            Get
                Return Me.m_szThisDomainField
            End Get
            Set
                Me.m_szThisDomainField = value
            End Set
        End Property
        
        Public Property m_szCompanyDomain() As String
            Get
                Return Me.m_szCompanyDomainField
            End Get
            Set
                Me.m_szCompanyDomainField = value
            End Set
        End Property
        
        Public Property m_bAddDomainRes1() As Boolean
            Get
                Return Me.m_bAddDomainRes1Field
            End Get
            Set
                Me.m_bAddDomainRes1Field = value
            End Set
        End Property
        
        Public Property m_bAddDomainRes2() As Boolean
            Get
                Return Me.m_bAddDomainRes2Field
            End Get
            Set
                Me.m_bAddDomainRes2Field = value
            End Set
        End Property
        
        Public Property m_szAddDomainError1() As String
            Get
                Return Me.m_szAddDomainError1Field
            End Get
            Set
                Me.m_szAddDomainError1Field = value
            End Set
        End Property
        
        Public Property m_szAddDomainError2() As String
            Get
                Return Me.m_szAddDomainError2Field
            End Get
            Set
                Me.m_szAddDomainError2Field = value
            End Set
        End Property
        
        Public Property m_bAutoDiscoverDone() As Boolean
            Get
                Return Me.m_bAutoDiscoverDoneField
            End Get
            Set
                Me.m_bAutoDiscoverDoneField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One weather entry whose dates and times are split into separate Integer parts rather than
    ''' Date values, so the caller assembles them itself.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.jalnodex.co.uk/FileImportService")>  _
    Public Class cWeatherRec
        
        ''' <summary>
        ''' 64-bit key.
        ''' </summary>
        Private m_lIDField As Long
        
        Private m_szPostcodeField As String
        
        ''' <summary>
        ''' Day, month and year of the entry as separate integers; absent parts read 0.
        ''' </summary>
        Private m_iBusDayField As Integer
        
        Private m_iBusMonthField As Integer
        
        Private m_iBusYearField As Integer
        
        ''' <summary>
        ''' Numeric code sent beside m_szDescription; nothing here maps one to the other.
        ''' </summary>
        Private m_iWeatherCodeField As Integer
        
        Private m_szDescriptionField As String
        
        ''' <summary>
        ''' High and low are separate Integers with no rule that high is at least low.
        ''' </summary>
        Private m_iHighTempField As Integer
        
        Private m_iLowTempField As Integer
        
        ''' <summary>
        ''' Integer percentages; nothing limits them to the range 0 to 100.
        ''' </summary>
        Private m_iRainPercentField As Integer
        
        Private m_iSnowPercentField As Integer
        
        Private m_iHumidPercentField As Integer
        
        Private m_iUVIndexField As Integer
        
        ''' <summary>
        ''' Sunset parts. Building a Date from them with New Date(year, month, day, hour, min, sec)
        ''' throws ArgumentOutOfRangeException if any part is out of range, such as month 0 when the
        ''' element was missing.
        ''' </summary>
        Private m_iSunSetDayField As Integer
        
        Private m_iSunSetMonthField As Integer
        
        Private m_iSunSetYearField As Integer
        
        Private m_iSunSetHourField As Integer
        
        Private m_iSunSetMinField As Integer
        
        Private m_iSunSetSecField As Integer
        
        ''' <summary>
        ''' Sunrise uses the same six-part layout, and the same out-of-range guard applies.
        ''' </summary>
        Private m_iSunRiseDayField As Integer
        
        Private m_iSunRiseMonthField As Integer
        
        Private m_iSunRiseYearField As Integer
        
        Private m_iSunRiseHourField As Integer
        
        Private m_iSunRiseMinField As Integer
        
        Private m_iSunRiseSecField As Integer
        
        Public Property m_lID() As Long
            Get
                Return Me.m_lIDField
            End Get
            Set
                Me.m_lIDField = value
            End Set
        End Property
        
        Public Property m_szPostcode() As String
            Get
                Return Me.m_szPostcodeField
            End Get
            Set
                Me.m_szPostcodeField = value
            End Set
        End Property
        
        Public Property m_iBusDay() As Integer
            Get
                Return Me.m_iBusDayField
            End Get
            Set
                Me.m_iBusDayField = value
            End Set
        End Property
        
        Public Property m_iBusMonth() As Integer
            Get
                Return Me.m_iBusMonthField
            End Get
            Set
                Me.m_iBusMonthField = value
            End Set
        End Property
        
        Public Property m_iBusYear() As Integer
            Get
                Return Me.m_iBusYearField
            End Get
            Set
                Me.m_iBusYearField = value
            End Set
        End Property
        
        Public Property m_iWeatherCode() As Integer
            Get
                Return Me.m_iWeatherCodeField
            End Get
            Set
                Me.m_iWeatherCodeField = value
            End Set
        End Property
        
        Public Property m_szDescription() As String
            Get
                Return Me.m_szDescriptionField
            End Get
            Set
                Me.m_szDescriptionField = value
            End Set
        End Property
        
        Public Property m_iHighTemp() As Integer
            Get
                Return Me.m_iHighTempField
            End Get
            Set
                Me.m_iHighTempField = value
            End Set
        End Property
        
        Public Property m_iLowTemp() As Integer
            Get
                Return Me.m_iLowTempField
            End Get
            Set
                Me.m_iLowTempField = value
            End Set
        End Property
        
        Public Property m_iRainPercent() As Integer
            Get
                Return Me.m_iRainPercentField
            End Get
            Set
                Me.m_iRainPercentField = value
            End Set
        End Property
        
        Public Property m_iSnowPercent() As Integer
            Get
                Return Me.m_iSnowPercentField
            End Get
            Set
                Me.m_iSnowPercentField = value
            End Set
        End Property
        
        Public Property m_iHumidPercent() As Integer
            Get
                Return Me.m_iHumidPercentField
            End Get
            Set
                Me.m_iHumidPercentField = value
            End Set
        End Property
        
        Public Property m_iUVIndex() As Integer
            Get
                Return Me.m_iUVIndexField
            End Get
            Set
                Me.m_iUVIndexField = value
            End Set
        End Property
        
        Public Property m_iSunSetDay() As Integer
            Get
                Return Me.m_iSunSetDayField
            End Get
            Set
                Me.m_iSunSetDayField = value
            End Set
        End Property
        
        Public Property m_iSunSetMonth() As Integer
            Get
                Return Me.m_iSunSetMonthField
            End Get
            Set
                Me.m_iSunSetMonthField = value
            End Set
        End Property
        
        Public Property m_iSunSetYear() As Integer
            Get
                Return Me.m_iSunSetYearField
            End Get
            Set
                Me.m_iSunSetYearField = value
            End Set
        End Property
        
        Public Property m_iSunSetHour() As Integer
            Get
                Return Me.m_iSunSetHourField
            End Get
            Set
                Me.m_iSunSetHourField = value
            End Set
        End Property
        
        Public Property m_iSunSetMin() As Integer
            Get
                Return Me.m_iSunSetMinField
            End Get
            Set
                Me.m_iSunSetMinField = value
            End Set
        End Property
        
        Public Property m_iSunSetSec() As Integer
            Get
                Return Me.m_iSunSetSecField
            End Get
            Set
                Me.m_iSunSetSecField = value
            End Set
        End Property
        
        Public Property m_iSunRiseDay() As Integer
            Get
                Return Me.m_iSunRiseDayField
            End Get
            Set
                Me.m_iSunRiseDayField = value
            End Set
        End Property
        
        Public Property m_iSunRiseMonth() As Integer
            Get
                Return Me.m_iSunRiseMonthField
            End Get
            Set
                Me.m_iSunRiseMonthField = value
            End Set
        End Property
        
        Public Property m_iSunRiseYear() As Integer
            Get
                Return Me.m_iSunRiseYearField
            End Get
            Set
                Me.m_iSunRiseYearField = value
            End Set
        End Property
        
        Public Property m_iSunRiseHour() As Integer
            Get
                Return Me.m_iSunRiseHourField
            End Get
            Set
                Me.m_iSunRiseHourField = value
            End Set
        End Property
        
        Public Property m_iSunRiseMin() As Integer
            Get
                Return Me.m_iSunRiseMinField
            End Get
            Set
                Me.m_iSunRiseMinField = value
            End Set
        End Property
        
        Public Property m_iSunRiseSec() As Integer
            Get
                Return Me.m_iSunRiseSecField
            End Get
            Set
                Me.m_iSunRiseSecField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Flag, text and an array of cWeatherRec entries.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.jalnodex.co.uk/FileImportService")>  _
    Public Class cPullWeatherResult
        
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' Nothing when the wrapper is missing; items appear as cWeatherRec children in array
        ''' order.
        ''' </summary>
        Private m_arrRecsField() As cWeatherRec
        
        Public Property m_bError() As Boolean
            Get
                Return Me.m_bErrorField
            End Get
            Set
                Me.m_bErrorField = value
            End Set
        End Property
        
        Public Property m_szError() As String
            Get
                Return Me.m_szErrorField
            End Get
            Set
                Me.m_szErrorField = value
            End Set
        End Property
        
        Public Property m_arrRecs() As cWeatherRec()
            Get
                Return Me.m_arrRecsField
            End Get
            Set
                ' Replaces the whole array; existing entries are not merged with the new ones.
                Me.m_arrRecsField = value
            End Set
        End Property
    End Class
End Namespace
