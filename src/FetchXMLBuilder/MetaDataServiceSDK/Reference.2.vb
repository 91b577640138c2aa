' Holds the money attribute metadata type and the completion arguments for asynchronous metadata
' calls. MoneyAttributeMetadata adds a value range and a precision to what it inherits from
' AttributeMetadata, exposed as read/write properties that XmlSerializer reads and writes under
' the WebServices schema namespace. Each completion-argument class keeps the results array it was
' built with. Its Result hands back the first element, cast to the expected type, only after
' checking the call's error and cancellation status.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace FetchXMLBuilder.MetaDataServiceSDK

    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over these accessors, and DesignerCategory code
    ''' opens the class in the code editor instead of a designer.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.Serializable()> _
    Public Class MoneyAttributeMetadata
        Inherits AttributeMetadata

        ''' <summary>
        ''' The backing fields hold 0 for both bounds and the precision until they are set. The
        ''' properties apply no check that MinValue is at most MaxValue or that Precision is
        ''' non-negative.
        ''' </summary>
        Private minValueField As Double

        Private maxValueField As Double

        Private precisionField As Integer

        Public Property MinValue() As Double
            Get
                Return Me.minValueField
            End Get
            Set(ByVal value As Double)
                Me.minValueField = value
            End Set
        End Property

        Public Property MaxValue() As Double
            Get
                Return Me.maxValueField
            End Get
            Set(ByVal value As Double)
                Me.maxValueField = value
            End Set
        End Property

        Public Property Precision() As Integer
            Get
                Return Me.precisionField
            End Get
            Set(ByVal value As Integer)
                Me.precisionField = value
            End Set
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.312")> _
    Public Class RetrieveMetadataCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' Friend, so only code in this assembly builds these args. The results array reference is
        ''' kept as given and its first slot is read later by Result.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Metadata
            Get
                ' RaiseExceptionIfNecessary throws a TargetInvocationException wrapping Error when
                ' the call failed, and an InvalidOperationException when it was cancelled, so the
                ' cast below runs only for a successful call.
                Me.RaiseExceptionIfNecessary()
                ' A Nothing or empty results array throws here, and a first element of another
                ' type throws InvalidCastException.
                Return CType(Me.results(0), Metadata)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.312")> _
    Public Class RetrieveEntityMetadataCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As EntityMetadata
            Get
                Me.RaiseExceptionIfNecessary()
                Return CType(Me.results(0), EntityMetadata)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.312")> _
    Public Class RetrieveAttributeMetadataCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As AttributeMetadata
            Get
                Me.RaiseExceptionIfNecessary()
                Return CType(Me.results(0), AttributeMetadata)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.312")> _
    Public Class GetTimestampCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary()
                ' CType of a Nothing first element to String returns Nothing rather than throwing,
                ' so a missing timestamp reaches the caller as Nothing.
                Return CType(Me.results(0), String)
            End Get
        End Property
    End Class

End Namespace
