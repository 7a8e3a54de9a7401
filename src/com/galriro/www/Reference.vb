' Defines the reply shapes for two asynchronous web-service calls: a version check that yields a
' VersionInfo and a key check that yields a Long. VersionInfo holds five strings and is read from
' and written to XML by the XmlSerializer under the namespace set on its type. The two event-args
' classes carry a raw results array plus the error, cancellation flag and user state of a finished
' call. Each delegate gives handlers the matching event-args type, and Result is safe to read only
' for a call that neither failed nor was cancelled.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.galriro.www

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.galriro.com/webservices")>  _
    Public Class VersionInfo
        Inherits Object

        ''' <summary>
        ''' Backing field for VersionString; the XmlSerializer reads and writes the public property,
        ''' not this private field, so the element name comes from the property.
        ''' </summary>
        Private versionStringField As String

        Private productPageURLField As String

        Private downloadURLField As String

        Private clickOnceURLField As String

        ''' <summary>
        ''' Like the other four fields, this stays Nothing until its property is set or filled from
        ''' XML.
        ''' </summary>
        Private updateInfoField As String

        '''<remarks/>
        Public Property VersionString() As String
            Get
                Return Me.versionStringField
            End Get
            Set
                Me.versionStringField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ProductPageURL() As String
            Get
                Return Me.productPageURLField
            End Get
            Set
                Me.productPageURLField = value
            End Set
        End Property

        '''<remarks/>
        Public Property DownloadURL() As String
            Get
                Return Me.downloadURLField
            End Get
            Set
                Me.downloadURLField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ClickOnceURL() As String
            Get
                Return Me.clickOnceURLField
            End Get
            Set
                Me.clickOnceURLField = value
            End Set
        End Property

        '''<remarks/>
        Public Property UpdateInfo() As String
            Get
                Return Me.updateInfoField
            End Get
            Set
                Me.updateInfoField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class VersionCheckCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' Friend, so only code in this assembly can build these arguments.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Keeps the caller's array itself, not a copy.
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As VersionInfo
            Get
                ' Throws before any result is read if the call was cancelled or ended with an
                ' error, so the cast below only runs on a completed call.
                Me.RaiseExceptionIfNecessary
                ' Expects the reply at index 0; an empty array throws IndexOutOfRangeException,
                ' and an object of another type throws InvalidCastException.
                Return CType(Me.results(0),VersionInfo)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CheckKeyCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As Long
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing at index 0 converts to 0 here, so a missing reply and a real 0 look
                ' the same.
                Return CType(Me.results(0),Long)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub CheckKeyCompletedEventHandler(ByVal sender As Object, ByVal e As CheckKeyCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub VersionCheckCompletedEventHandler(ByVal sender As Object, ByVal e As VersionCheckCompletedEventArgs)

End Namespace
