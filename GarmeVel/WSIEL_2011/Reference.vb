' Defines the XML-serializable records exchanged with a SOAP web service for electronic filing,
' and the completion-event types a client uses when it calls that service asynchronously.
' EFileInformation holds company identification and an array of EFileMaster entries. Each master
' names a FormTypeEnum value, holds a record count and carries an array of EFileDetail rows.
' EFileConfirmation holds outcome fields: an error flag, a message, a confirmation number, a
' processing date, a form type and a count. Each CompletedEventArgs class keeps the raw results
' array given to its Friend constructor; its typed properties first rethrow any failure or
' cancellation, then convert one fixed array position. The delegates declare the handler
' signatures for those completion events.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WSIEL_2011
    
    ''' <summary>
    ''' The XmlType namespace on this class and the other record classes ties their XML to the
    ''' service's schema namespace. Property names become element names, so changing the namespace
    ''' or renaming a property changes what the serializer writes and expects to read. Serializable
    ''' also lets instances go through runtime serialization.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/WSIEL_2011/WSIEL_2011")>  _
    Public Class EFileInformation
        
        ''' <summary>
        ''' Backing store for CompanyIDNumber. It is kept as text, so leading zeros and separators
        ''' survive, and no numeric or length check is made here.
        ''' </summary>
        Private companyIDNumberField As String
        
        ''' <summary>
        ''' Company name. Like every field in these records it is plain storage with no validation,
        ''' so Nothing or an empty string is accepted and returned unchanged.
        ''' </summary>
        Private companyNameField As String
        
        ''' <summary>
        ''' Employer PIN held beside the company number. No format or length rule is enforced in
        ''' this class.
        ''' </summary>
        Private employerPINField As String
        
        ''' <summary>
        ''' Holds the value exposed as WSKey. Nothing here derives, checks or masks it; callers
        ''' supply it as given.
        ''' </summary>
        Private wSKeyField As String
        
        ''' <summary>
        ''' Holds one EFileMaster per form group and stays Nothing until assigned. The getter
        ''' returns this same array reference, so element changes made after assignment show up in
        ''' the record.
        ''' </summary>
        Private filingMasterField() As EFileMaster
        
        '''<remarks/>
        Public Property CompanyIDNumber() As String
            Get
                ' Getters and setters in these record classes only read and write their backing
                ' field. The serializer and callers therefore see exactly what was last assigned.
                Return Me.companyIDNumberField
            End Get
            Set
                Me.companyIDNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CompanyName() As String
            Get
                Return Me.companyNameField
            End Get
            Set
                ' No trimming or normalisation happens on set, so surrounding spaces are kept.
                Me.companyNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property EmployerPIN() As String
            Get
                Return Me.employerPINField
            End Get
            Set
                Me.employerPINField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property WSKey() As String
            Get
                Return Me.wSKeyField
            End Get
            Set
                ' The value is stored as given, including Nothing.
                Me.wSKeyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FilingMaster() As EFileMaster()
            Get
                Return Me.filingMasterField
            End Get
            Set
                ' Assigning replaces the whole array, and assigning Nothing clears it. Existing
                ' masters are not merged with the new ones.
                Me.filingMasterField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/WSIEL_2011/WSIEL_2011")>  _
    Public Class EFileMaster
        
        ''' <summary>
        ''' The default of this enum field is the first member, W2, with underlying value 0. A
        ''' master whose FormType is never set therefore still serializes with the value W2.
        ''' FormTypeEnum has sixteen members, W2 through F48030, numbered 0 to 15 in declaration
        ''' order.
        ''' </summary>
        Private formTypeField As FormTypeEnum
        
        ''' <summary>
        ''' The count is stored independently and is not derived from the length of FilingDetail.
        ''' For example, a master with three detail rows and no assignment here still reports 0.
        ''' </summary>
        Private totalRecordsField As Integer
        
        ''' <summary>
        ''' Detail rows for this master. They stay Nothing until assigned, and the getter hands back
        ''' the same array reference.
        ''' </summary>
        Private filingDetailField() As EFileDetail
        
        '''<remarks/>
        Public Property FormType() As FormTypeEnum
            Get
                Return Me.formTypeField
            End Get
            Set
                ' No range check is made, so an integer cast to FormTypeEnum outside 0 to 15 is
                ' stored as it is.
                Me.formTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TotalRecords() As Integer
            Get
                Return Me.totalRecordsField
            End Get
            Set
                ' No lower bound is enforced, so a negative count is kept as given.
                Me.totalRecordsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FilingDetail() As EFileDetail()
            Get
                Return Me.filingDetailField
            End Get
            Set
                ' Replacing the array does not update TotalRecords; the two values are set
                ' separately.
                Me.filingDetailField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/WSIEL_2011/WSIEL_2011")>  _
    Public Class EFileDetail
        
        ''' <summary>
        ''' The sequence number is kept as text, so no numeric range or uniqueness is checked. Two
        ''' detail rows may carry the same value.
        ''' </summary>
        Private sequenceNumberField As String
        
        ''' <summary>
        ''' The record text for this row is held as one string, with no length or layout check in
        ''' this class.
        ''' </summary>
        Private electronicFilingRecordField As String
        
        ''' <summary>
        ''' Data string for the row, independent of ElectronicFilingRecord. Either one may be
        ''' Nothing while the other is set.
        ''' </summary>
        Private electronicFilingDataField As String
        
        '''<remarks/>
        Public Property SequenceNumber() As String
            Get
                Return Me.sequenceNumberField
            End Get
            Set
                ' Stored verbatim. Because the value is text, ordering by it as text would place
                ' "10" before "9".
                Me.sequenceNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ElectronicFilingRecord() As String
            Get
                Return Me.electronicFilingRecordField
            End Get
            Set
                Me.electronicFilingRecordField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ElectronicFilingData() As String
            Get
                Return Me.electronicFilingDataField
            End Get
            Set
                Me.electronicFilingDataField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/WSIEL_2011/WSIEL_2011")>  _
    Public Class EFileConfirmation
        
        ''' <summary>
        ''' Error flag, which defaults to False. A confirmation built without setting it reads as
        ''' having no error.
        ''' </summary>
        Private hasErrorField As Boolean
        
        ''' <summary>
        ''' Message paired with HasError. Nothing ties the two together, so a message may be present
        ''' while HasError is False, or the reverse.
        ''' </summary>
        Private errorMessageField As String
        
        ''' <summary>
        ''' Integer confirmation number, 0 when never set.
        ''' </summary>
        Private confirmationNumberField As Integer
        
        ''' <summary>
        ''' Date is a value type, so an unset DateProcessed holds Date.MinValue (midnight, 1 January
        ''' of year 1) and is never Nothing.
        ''' </summary>
        Private dateProcessedField As Date
        
        ''' <summary>
        ''' FormType is text here. EFileMaster uses FormTypeEnum and the authenticate results use an
        ''' Integer, so converting between these forms is left to the caller.
        ''' </summary>
        Private formTypeField As String
        
        ''' <summary>
        ''' Record count reported in the confirmation, 0 by default. It is separate from
        ''' EFileMaster.TotalRecords.
        ''' </summary>
        Private totalRecordsField As Integer
        
        '''<remarks/>
        Public Property HasError() As Boolean
            Get
                Return Me.hasErrorField
            End Get
            Set
                ' Setting the flag does not clear or fill ErrorMessage.
                Me.hasErrorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ErrorMessage() As String
            Get
                Return Me.errorMessageField
            End Get
            Set
                Me.errorMessageField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ConfirmationNumber() As Integer
            Get
                Return Me.confirmationNumberField
            End Get
            Set
                Me.confirmationNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DateProcessed() As Date
            Get
                Return Me.dateProcessedField
            End Get
            Set
                ' Assigning a Date keeps its Kind and time of day exactly as given.
                Me.dateProcessedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FormType() As String
            Get
                Return Me.formTypeField
            End Get
            Set
                Me.formTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TotalRecords() As Integer
            Get
                Return Me.totalRecordsField
            End Get
            Set
                Me.totalRecordsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CheckInternetConnectionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw values from the completed call, kept by reference. Each typed property below reads
        ''' one fixed position of this array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The constructor is Friend, so only code in this assembly builds these arguments. The
        ''' exception, cancelled and userState values go to the base class, which exposes them as
        ''' Error, Cancelled and UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The array is stored without a length or null check. A Nothing array, or one too
            ' short, fails only when a property indexes it, with NullReferenceException or
            ' IndexOutOfRangeException.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' This call throws TargetInvocationException wrapping Error when the call failed,
                ' or InvalidOperationException when it was cancelled. Result therefore returns a
                ' value only for a call that completed without error.
                Me.RaiseExceptionIfNecessary
                ' Position 0 holds the operation's return value. CType on an Object converts
                ' rather than only unboxing, so a Nothing entry yields Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AuthenticateEmployerCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Positions 0 to 4 are read below, so the array needs at least five elements for every
        ''' property to work.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' The check runs on every property read, not once, so each getter of a failed call
                ' throws on its own.
                Me.RaiseExceptionIfNecessary
                ' Under CType a Nothing entry at position 0 becomes False. A missing value
                ' therefore looks the same as a False answer.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property CompanyName() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' CompanyName comes from position 1, right after the Boolean at position 0.
                Return CType(Me.results(1),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property FormType() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' The form type arrives here as an Integer, not as FormTypeEnum. CType converts
                ' compatible boxed numbers, so a boxed Short 3 becomes 3, and a Nothing entry
                ' becomes 0.
                Return CType(Me.results(2),Integer)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property UnlockedFlagW2() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Position 3. A Nothing entry converts to False.
                Return CType(Me.results(3),Boolean)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property UnlockedFlag480() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Position 4 is the last of the five values this class reads.
                Return CType(Me.results(4),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AuthenticateEmployerAgencyCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reads six positions, 0 to 5. The first five follow the same layout as
        ''' AuthenticateEmployerCompletedEventArgs, so the same index has the same meaning in both
        ''' classes.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' Each getter checks Error and Cancelled again before it indexes the array.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property CompanyName() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property FormType() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(2),Integer)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property UnlockedFlagW2() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(3),Boolean)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property UnlockedFlag480() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(4),Boolean)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property CompleteName() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Only this class reads position 5. A results array of five elements would throw
                ' IndexOutOfRangeException here while the other five properties still work.
                Return CType(Me.results(5),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class VerifyFilesCreatedCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the single value of the verify call at position 0.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing entry reads as False.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class MarkFilesCreatedCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' This class has no Result property. Position 0 is read as CN480From, so the array carries
        ''' four strings in positions 0 to 3.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property CN480From() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' First value of the 480 pair.
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property CN480To() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Pairs with CN480From at position 0. No order between the two values is checked.
                Return CType(Me.results(1),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property CNW2From() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' The W2 pair starts at position 2, after the two 480 values.
                Return CType(Me.results(2),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property CNW2To() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Last of the four strings. This layout matches
                ' GetControlNumbers_NEWCompletedEventArgs position for position.
                Return CType(Me.results(3),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ElectronicFilingMasterCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds one Integer result at position 0.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing entry converts to 0. A boxed Long outside the Integer range, such as
                ' 3000000000, throws OverflowException when converted.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ElectronicFilingDetailCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds one Boolean result.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Converted from position 0. A Nothing entry gives False, the same as an explicit
                ' False.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ElectronicFilingValidationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The result type here is Short, narrower than the Integer results of the other classes.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Short
            Get
                Me.RaiseExceptionIfNecessary
                ' Position 0 is converted to Short. A boxed Integer 12 becomes 12, while 40000 is
                ' above the Short maximum of 32767 and throws OverflowException.
                Return CType(Me.results(0),Short)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Allow249PlusEFCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Boolean from position 0, using the same conversion as the other Boolean results,
                ' so Nothing becomes False.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ElectronicFilingConfirmationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds one Date result.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Date
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing entry converts to Date.MinValue, so a missing date cannot be told
                ' apart from an explicit minimum date.
                Return CType(Me.results(0),Date)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetEditInfoFlagCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Position 0 is converted to Boolean after the failure check.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetControlNumbers_NEWCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Four strings at positions 0 to 3, in the same order as
        ''' MarkFilesCreatedCompletedEventArgs: the 480 pair first, then the W2 pair.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property CN480From() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property CN480To() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' CN480To comes from position 1. Swapping the indexes in these getters would swap
                ' the range ends.
                Return CType(Me.results(1),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property CNW2From() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(2),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property CNW2To() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Position 3 closes the W2 pair and is the last value read.
                Return CType(Me.results(3),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetTotalEFFormsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds one Integer count.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' Nothing converts to 0, so a count of zero and a missing value look the same.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class IsServiceAvailableCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Three values are read: the availability flag at position 0 and two message strings at
        ''' positions 1 and 2.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Reports availability from position 0. A Nothing entry reads as False.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property NotAvailableMessage() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' The first message comes from position 1. A Nothing entry returns Nothing rather
                ' than an empty string.
                Return CType(Me.results(1),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property NotAvailableMessageSPA() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Read from position 2, separate from NotAvailableMessage at position 1. Reversing
                ' the two indexes would swap the messages.
                Return CType(Me.results(2),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SendElectronicFileCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds an array of EFileConfirmation at position 0.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As EFileConfirmation()
            Get
                Me.RaiseExceptionIfNecessary
                ' For an array type, CType casts the reference and does not convert elements.
                ' Position 0 must already hold an EFileConfirmation array: an unrelated array type
                ' throws InvalidCastException, and Nothing returns Nothing.
                Return CType(Me.results(0),EFileConfirmation())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub AuthenticateEmployerAgencyCompletedEventHandler(ByVal sender As Object, ByVal e As AuthenticateEmployerAgencyCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub AuthenticateEmployerCompletedEventHandler(ByVal sender As Object, ByVal e As AuthenticateEmployerCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub CheckInternetConnectionCompletedEventHandler(ByVal sender As Object, ByVal e As CheckInternetConnectionCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub ElectronicFilingConfirmationCompletedEventHandler(ByVal sender As Object, ByVal e As ElectronicFilingConfirmationCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub ElectronicFilingDetailCompletedEventHandler(ByVal sender As Object, ByVal e As ElectronicFilingDetailCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub ElectronicFilingMasterCompletedEventHandler(ByVal sender As Object, ByVal e As ElectronicFilingMasterCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub ElectronicFilingValidationCompletedEventHandler(ByVal sender As Object, ByVal e As ElectronicFilingValidationCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub Allow249PlusEFCompletedEventHandler(ByVal sender As Object, ByVal e As Allow249PlusEFCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/WSIEL_2011/WSIEL_2011")>  _
    Public Enum FormTypeEnum
        
        '''<remarks/>
        W2
        
        '''<remarks/>
        W2c
        
        '''<remarks/>
        F4805A
        
        '''<remarks/>
        F4805B
        
        '''<remarks/>
        F4805C
        
        '''<remarks/>
        F4805D
        
        '''<remarks/>
        F48057C
        
        '''<remarks/>
        F48057D
        
        '''<remarks/>
        F4806A
        
        '''<remarks/>
        F4806B
        
        '''<remarks/>
        F4806C
        
        '''<remarks/>
        F4806D
        
        '''<remarks/>
        F4807C
        
        '''<remarks/>
        F4807D
        
        '''<remarks/>
        F4806B1
        
        '''<remarks/>
        F48030
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub GetControlNumbers_NEWCompletedEventHandler(ByVal sender As Object, ByVal e As GetControlNumbers_NEWCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub GetTotalEFFormsCompletedEventHandler(ByVal sender As Object, ByVal e As GetTotalEFFormsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub IsServiceAvailableCompletedEventHandler(ByVal sender As Object, ByVal e As IsServiceAvailableCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub LockEditInfoFlagCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub GetEditInfoFlagCompletedEventHandler(ByVal sender As Object, ByVal e As GetEditInfoFlagCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub VerifyFilesCreatedCompletedEventHandler(ByVal sender As Object, ByVal e As VerifyFilesCreatedCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub MarkFilesCreatedCompletedEventHandler(ByVal sender As Object, ByVal e As MarkFilesCreatedCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub SendElectronicFileCompletedEventHandler(ByVal sender As Object, ByVal e As SendElectronicFileCompletedEventArgs)
    
End Namespace
