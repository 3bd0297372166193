' Talks to a phone's SOAP web service over HTTP and describes the data the service exchanges.
' Phone is the client: SimulateKey packs its argument into an object array and hands it, with the
' operation name, to the inherited Invoke. It then unboxes the first element of the array that
' comes back. Info, No, DiversionInfo, RegInfo, CallInfo, CCInfo, FormInfo and AnyInfo are plain
' property bags that the XML serializer fills from and writes to SOAP-encoded messages; they nest
' so that AnyInfo holds arrays of the others. The classes ending in CompletedEventArgs keep the
' result array of an asynchronous operation and expose its slots as typed properties, and each
' property rethrows a stored error or cancellation before it touches the array.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Phone600
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="PhoneBinding", [Namespace]:="http://innovaphone.com/phone")>  _
    Partial Public Class Phone
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Creates a client bound to the endpoint stored in application settings. Url is an
        ''' ordinary inherited property, so a caller can point one instance at a different phone
        ''' after construction without changing the settings.
        ''' </summary>
        Public Sub New()
            ' VB requires the base constructor call to be the first statement; it sets up the HTTP
            ' protocol state that the Url assignment below relies on.
            MyBase.New
            ' The setting is read only here, at construction, so editing it later does not move
            ' instances that already exist; only clients created afterwards pick up the new
            ' address.
            Me.Url = Global.BigDisplay.My.MySettings.Default.BigDisplay_Phone600_Phone
        End Sub
        
        ''' <summary>
        ''' RPC style makes the request body an element named after the operation, with one child
        ''' per parameter, and reads the response as the return value followed by any ByRef
        ''' parameters. Both elements are qualified with the phone namespace given here, which must
        ''' match what the service expects.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://innovaphone.com/phone", ResponseNamespace:="http://innovaphone.com/phone")>  _
        Public Function SimulateKey(ByVal key As Integer) As Integer
            ' Invoke finds the SOAP metadata of this class's method by the given name, so the
            ' string must equal the method name exactly. The call is synchronous: it blocks until
            ' the reply arrives and throws a SoapException when the service answers with a fault.
            Dim results() As Object = Me.Invoke("SimulateKey", New Object() {key})
            ' Slot 0 of the results array holds the return value. If that slot were Nothing, CType
            ' would yield 0 instead of throwing, so a 0 here does not by itself prove the service
            ' sent 0.
            Return CType(results(0),Integer)
        End Function
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://innovaphone.com/phone")>  _
    Partial Public Class AnyInfo
        
        ''' <summary>
        ''' Each array field of AnyInfo starts as Nothing and stays that way until the serializer or
        ''' a caller assigns it. Code that reads a response must therefore test each one for Nothing
        ''' before iterating.
        ''' </summary>
        Private regField() As RegInfo
        
        Private callField() As CallInfo
        
        Private formField() As FormInfo
        
        Private infoField() As Info
        
        Private ccField() As CCInfo
        
        ''' <summary>
        ''' The getters of AnyInfo hand out the stored array itself, not a copy. Replacing an
        ''' element through the returned reference changes this object, and so does any later
        ''' serialization of it.
        ''' </summary>
        Public Property reg() As RegInfo()
            Get
                Return Me.regField
            End Get
            Set
                Me.regField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The name is bracketed because Call is a VB keyword. The brackets only escape the
        ''' identifier, so the property's name as seen by reflection and the serializer is plain
        ''' call.
        ''' </summary>
        Public Property [call]() As CallInfo()
            Get
                Return Me.callField
            End Get
            Set
                Me.callField = value
            End Set
        End Property
        
        Public Property form() As FormInfo()
            Get
                Return Me.formField
            End Get
            Set
                Me.formField = value
            End Set
        End Property
        
        Public Property info() As Info()
            Get
                Return Me.infoField
            End Get
            Set
                Me.infoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' cc carries CCInfo entries, which share handle, active and reg with CallInfo but have no
        ''' call state or flags.
        ''' </summary>
        Public Property cc() As CCInfo()
            Get
                Return Me.ccField
            End Get
            Set
                Me.ccField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://innovaphone.com/phone")>  _
    Partial Public Class RegInfo
        
        ''' <summary>
        ''' handle, active and sig are value types with no Specified companion. They are always
        ''' written when the object is serialized, and a fresh instance reports 0 or False for them
        ''' until they are set.
        ''' </summary>
        Private handleField As Integer
        
        Private activeField As Boolean
        
        Private sigField As Integer
        
        ''' <summary>
        ''' state is a String here, while CallInfo.state is an Integer. Code that compares or
        ''' displays states from both classes has to convert one side.
        ''' </summary>
        Private stateField As String
        
        ''' <summary>
        ''' gk_addr, gk_id and prot are Strings, so an element missing from a message simply leaves
        ''' them Nothing.
        ''' </summary>
        Private gk_addrField As String
        
        Private gk_idField As String
        
        Private protField As String
        
        ''' <summary>
        ''' The no, info and diversion arrays follow the same rule as AnyInfo: they stay Nothing
        ''' until assigned, and their getters return the stored array by reference.
        ''' </summary>
        Private noField() As No
        
        Private infoField() As Info
        
        Private diversionField() As DiversionInfo
        
        Public Property handle() As Integer
            Get
                Return Me.handleField
            End Get
            Set
                Me.handleField = value
            End Set
        End Property
        
        Public Property active() As Boolean
            Get
                Return Me.activeField
            End Get
            Set
                Me.activeField = value
            End Set
        End Property
        
        Public Property sig() As Integer
            Get
                Return Me.sigField
            End Get
            Set
                Me.sigField = value
            End Set
        End Property
        
        Public Property state() As String
            Get
                Return Me.stateField
            End Get
            Set
                Me.stateField = value
            End Set
        End Property
        
        Public Property gk_addr() As String
            Get
                Return Me.gk_addrField
            End Get
            Set
                Me.gk_addrField = value
            End Set
        End Property
        
        Public Property gk_id() As String
            Get
                Return Me.gk_idField
            End Get
            Set
                Me.gk_idField = value
            End Set
        End Property
        
        Public Property prot() As String
            Get
                Return Me.protField
            End Get
            Set
                Me.protField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The property shares its name, apart from case, with the No class it returns an array of;
        ''' VB resolves the As clause to the type.
        ''' </summary>
        Public Property no() As No()
            Get
                Return Me.noField
            End Get
            Set
                Me.noField = value
            End Set
        End Property
        
        Public Property info() As Info()
            Get
                Return Me.infoField
            End Get
            Set
                Me.infoField = value
            End Set
        End Property
        
        Public Property diversion() As DiversionInfo()
            Get
                Return Me.diversionField
            End Get
            Set
                Me.diversionField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://innovaphone.com/phone")>  _
    Partial Public Class No
        
        ''' <summary>
        ''' Every member of No is a String. An absent element therefore just leaves Nothing, and
        ''' there is no presence flag to check, unlike the value-type members of CallInfo.
        ''' </summary>
        Private typeField As String
        
        Private cnField As String
        
        Private dnField As String
        
        Private e164Field As String
        
        Private h323Field As String
        
        Public Property type() As String
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property
        
        Public Property cn() As String
            Get
                Return Me.cnField
            End Get
            Set
                Me.cnField = value
            End Set
        End Property
        
        Public Property dn() As String
            Get
                Return Me.dnField
            End Get
            Set
                Me.dnField = value
            End Set
        End Property
        
        Public Property e164() As String
            Get
                Return Me.e164Field
            End Get
            Set
                Me.e164Field = value
            End Set
        End Property
        
        Public Property h323() As String
            Get
                Return Me.h323Field
            End Get
            Set
                Me.h323Field = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://innovaphone.com/phone")>  _
    Partial Public Class CCInfo
        
        ''' <summary>
        ''' Like RegInfo, CCInfo starts with handle and active. Its reg, however, is a single
        ''' Integer, unlike AnyInfo.reg, which is an array of RegInfo.
        ''' </summary>
        Private handleField As Integer
        
        Private activeField As Boolean
        
        Private regField As Integer
        
        ''' <summary>
        ''' msg is the only free-text member of CCInfo; the no and info arrays follow the usual rule
        ''' of staying Nothing until assigned.
        ''' </summary>
        Private msgField As String
        
        Private noField() As No
        
        Private infoField() As Info
        
        Public Property handle() As Integer
            Get
                Return Me.handleField
            End Get
            Set
                Me.handleField = value
            End Set
        End Property
        
        Public Property active() As Boolean
            Get
                Return Me.activeField
            End Get
            Set
                Me.activeField = value
            End Set
        End Property
        
        Public Property reg() As Integer
            Get
                Return Me.regField
            End Get
            Set
                Me.regField = value
            End Set
        End Property
        
        Public Property msg() As String
            Get
                Return Me.msgField
            End Get
            Set
                Me.msgField = value
            End Set
        End Property
        
        Public Property no() As No()
            Get
                Return Me.noField
            End Get
            Set
                Me.noField = value
            End Set
        End Property
        
        Public Property info() As Info()
            Get
                Return Me.infoField
            End Get
            Set
                Me.infoField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://innovaphone.com/phone")>  _
    Partial Public Class Info
        
        ''' <summary>
        ''' type, vali and vals are all stored on every instance. vali is an Integer without a
        ''' Specified flag, so it is written even when only vals was set, and it reads 0 when a
        ''' message lacks it.
        ''' </summary>
        Private typeField As String
        
        Private valiField As Integer
        
        Private valsField As String
        
        Public Property type() As String
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Example: an instance with type set and only vals assigned still serializes vali as 0,
        ''' and a reader cannot tell that 0 from an explicitly sent 0.
        ''' </summary>
        Public Property vali() As Integer
            Get
                Return Me.valiField
            End Get
            Set
                Me.valiField = value
            End Set
        End Property
        
        Public Property vals() As String
            Get
                Return Me.valsField
            End Get
            Set
                Me.valsField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://innovaphone.com/phone")>  _
    Partial Public Class FormInfo
        
        ''' <summary>
        ''' FormInfo pairs an Integer handle with two strings; handle has no presence flag, so an
        ''' unset instance sends handle 0.
        ''' </summary>
        Private handleField As Integer
        
        Private eventField As String
        
        Private valField As String
        
        Public Property handle() As Integer
            Get
                Return Me.handleField
            End Get
            Set
                Me.handleField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The name is bracketed because Event is a VB keyword; the serialized name is plain event.
        ''' </summary>
        Public Property [event]() As String
            Get
                Return Me.eventField
            End Get
            Set
                Me.eventField = value
            End Set
        End Property
        
        Public Property val() As String
            Get
                Return Me.valField
            End Get
            Set
                Me.valField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://innovaphone.com/phone")>  _
    Partial Public Class CallInfo
        
        ''' <summary>
        ''' CallInfo is the largest bag. Besides its plain members, it pairs callid and five Boolean
        ''' state members with Specified flags that decide whether each one appears on the wire.
        ''' </summary>
        Private handleField As Integer
        
        Private callidField As Integer
        
        ''' <summary>
        ''' This is the presence flag for callid. The serializer writes call-id only while the flag
        ''' is True and sets it to True when it reads that element. So callid 0 with the flag False
        ''' means no value was sent, not id 0.
        ''' </summary>
        Private callidFieldSpecified As Boolean
        
        Private activeField As Boolean
        
        Private regField As Integer
        
        Private sigField As Integer
        
        ''' <summary>
        ''' state is an Integer here, whereas RegInfo.state is a String; it has no Specified flag,
        ''' so it is always sent and defaults to 0.
        ''' </summary>
        Private stateField As Integer
        
        Private noField() As No
        
        Private msgField As String
        
        Private infoField() As Info
        
        ''' <summary>
        ''' cause, msg and fty are Strings and need no presence flag, because Nothing already marks
        ''' an absent value.
        ''' </summary>
        Private causeField As String
        
        ''' <summary>
        ''' connected, transferring, transferred, diverted and waiting each pair with a Specified
        ''' flag. False on its own is ambiguous: check the flag to tell an explicit False from an
        ''' element that was never sent.
        ''' </summary>
        Private connectedField As Boolean
        
        Private connectedFieldSpecified As Boolean
        
        Private transferringField As Boolean
        
        Private transferringFieldSpecified As Boolean
        
        Private transferredField As Boolean
        
        Private transferredFieldSpecified As Boolean
        
        Private divertedField As Boolean
        
        Private divertedFieldSpecified As Boolean
        
        Private waitingField As Boolean
        
        Private waitingFieldSpecified As Boolean
        
        Private ftyField As String
        
        Public Property handle() As Integer
            Get
                Return Me.handleField
            End Get
            Set
                Me.handleField = value
            End Set
        End Property
        
        ''' <summary>
        ''' SoapElement gives the property the wire name call-id, which is not a legal VB
        ''' identifier. Renaming the property keeps the wire name unchanged, but editing this string
        ''' breaks matching with the service.
        ''' </summary>
        <System.Xml.Serialization.SoapElementAttribute("call-id")>  _
        Public Property callid() As Integer
            Get
                Return Me.callidField
            End Get
            Set
                Me.callidField = value
            End Set
        End Property
        
        ''' <summary>
        ''' SoapIgnore keeps the flag itself off the wire; it only steers whether callid is written.
        ''' Example: callid = 5 alone sends nothing, while callid = 5 with callidSpecified = True
        ''' sends call-id 5.
        ''' </summary>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property callidSpecified() As Boolean
            Get
                Return Me.callidFieldSpecified
            End Get
            Set
                Me.callidFieldSpecified = value
            End Set
        End Property
        
        Public Property active() As Boolean
            Get
                Return Me.activeField
            End Get
            Set
                Me.activeField = value
            End Set
        End Property
        
        Public Property reg() As Integer
            Get
                Return Me.regField
            End Get
            Set
                Me.regField = value
            End Set
        End Property
        
        Public Property sig() As Integer
            Get
                Return Me.sigField
            End Get
            Set
                Me.sigField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike the Boolean members below, state has no Specified companion, so 0 cannot be told
        ''' apart from a missing element.
        ''' </summary>
        Public Property state() As Integer
            Get
                Return Me.stateField
            End Get
            Set
                Me.stateField = value
            End Set
        End Property
        
        Public Property no() As No()
            Get
                Return Me.noField
            End Get
            Set
                Me.noField = value
            End Set
        End Property
        
        Public Property msg() As String
            Get
                Return Me.msgField
            End Get
            Set
                Me.msgField = value
            End Set
        End Property
        
        Public Property info() As Info()
            Get
                Return Me.infoField
            End Get
            Set
                Me.infoField = value
            End Set
        End Property
        
        Public Property cause() As String
            Get
                Return Me.causeField
            End Get
            Set
                Me.causeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Setting connected to True is not enough for it to be sent; connectedSpecified must also
        ''' be True.
        ''' </summary>
        Public Property connected() As Boolean
            Get
                Return Me.connectedField
            End Get
            Set
                Me.connectedField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This flag is ignored by the serializer as a value and used only as the presence switch
        ''' for connected; the same holds for the four flags that follow.
        ''' </summary>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property connectedSpecified() As Boolean
            Get
                Return Me.connectedFieldSpecified
            End Get
            Set
                Me.connectedFieldSpecified = value
            End Set
        End Property
        
        Public Property transferring() As Boolean
            Get
                Return Me.transferringField
            End Get
            Set
                Me.transferringField = value
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property transferringSpecified() As Boolean
            Get
                Return Me.transferringFieldSpecified
            End Get
            Set
                Me.transferringFieldSpecified = value
            End Set
        End Property
        
        Public Property transferred() As Boolean
            Get
                Return Me.transferredField
            End Get
            Set
                Me.transferredField = value
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property transferredSpecified() As Boolean
            Get
                Return Me.transferredFieldSpecified
            End Get
            Set
                Me.transferredFieldSpecified = value
            End Set
        End Property
        
        Public Property diverted() As Boolean
            Get
                Return Me.divertedField
            End Get
            Set
                Me.divertedField = value
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property divertedSpecified() As Boolean
            Get
                Return Me.divertedFieldSpecified
            End Get
            Set
                Me.divertedFieldSpecified = value
            End Set
        End Property
        
        Public Property waiting() As Boolean
            Get
                Return Me.waitingField
            End Get
            Set
                Me.waitingField = value
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property waitingSpecified() As Boolean
            Get
                Return Me.waitingFieldSpecified
            End Get
            Set
                Me.waitingFieldSpecified = value
            End Set
        End Property
        
        Public Property fty() As String
            Get
                Return Me.ftyField
            End Get
            Set
                Me.ftyField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://innovaphone.com/phone")>  _
    Partial Public Class DiversionInfo
        
        ''' <summary>
        ''' DiversionInfo carries the h323 and e164 strings found in No, but without
        ''' type-independent cn and dn. RegInfo.diversion holds an array of these, and every member
        ''' stays Nothing when its element is absent.
        ''' </summary>
        Private typeField As String
        
        Private h323Field As String
        
        Private e164Field As String
        
        Public Property type() As String
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property
        
        Public Property h323() As String
            Get
                Return Me.h323Field
            End Get
            Set
                Me.h323Field = value
            End Set
        End Property
        
        Public Property e164() As String
            Get
                Return Me.e164Field
            End Get
            Set
                Me.e164Field = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Partial Class VersionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the array the asynchronous call produced: slot 0 is the return value, followed by
        ''' any ByRef parameters in declaration order. A failed call may leave it Nothing, but the
        ''' properties throw the stored error before indexing it.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend limits construction to this assembly. The base class keeps the error, the
        ''' cancellation flag and the caller's token, which lets a handler match this completion
        ''' with the request that started it.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Integer
            Get
                ' RaiseExceptionIfNecessary throws a TargetInvocationException wrapping Error if
                ' the call failed, and an InvalidOperationException if it was cancelled. Reading
                ' Result therefore never returns a default value for a call that did not complete.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Integer)
            End Get
        End Property
        
        ''' <summary>
        ''' The three properties map index 0 to Result, 1 to FirmwareVersion and 2 to SerialNumber.
        ''' A results array shorter than three makes this getter and the next one throw
        ''' IndexOutOfRangeException.
        ''' </summary>
        Public ReadOnly Property FirmwareVersion() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),String)
            End Get
        End Property
        
        ''' <summary>
        ''' Slot 2 is converted with CType to String, so a Nothing slot yields Nothing rather than
        ''' an empty string.
        ''' </summary>
        Public ReadOnly Property SerialNumber() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(2),String)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Partial Class EchoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Only slot 0 is exposed here, so any further slots in the array are never read.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Partial Class SimulateKeyCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' This is the asynchronous counterpart of SimulateKey's return value; it reads slot 0
        ''' exactly as the synchronous method does, and a Nothing slot likewise becomes 0.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Partial Class TestConnectionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same shape as the other single-Integer results: the error check runs first, then slot 0
        ''' is unboxed.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Partial Class SwitchLoopCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 is converted with CType, so under Option Strict Off a boxed value of another
        ''' numeric type is converted rather than rejected.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Partial Class AdminCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Result is a String here, so a Nothing slot comes back as Nothing instead of the 0 that
        ''' the Integer variants produce.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Partial Class InitializeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Two slots are read: the return value at 0 and key at 1, the ByRef parameter after it.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Integer)
            End Get
        End Property
        
        ''' <summary>
        ''' key depends on the array having at least two entries; a one-element array makes this
        ''' getter throw IndexOutOfRangeException while Result still works.
        ''' </summary>
        Public ReadOnly Property key() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),Integer)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Partial Class PollCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Result is the AnyInfo aggregate. CType does a reference conversion, so Nothing passes
        ''' through and a slot holding another type throws InvalidCastException. Each nested array
        ''' of the returned AnyInfo may still be Nothing.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As AnyInfo
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),AnyInfo)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Partial Class AddFormCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Like the other single-result classes, it stores the array untouched and unboxes slot 0
        ''' only after the error check.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Partial Class AddScreenCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' A Nothing slot 0 reads as 0 through CType, the same as an explicit 0 from the service.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Partial Class AddCtrlCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reading Result after a cancelled call throws instead of returning 0, so handlers should
        ''' check Cancelled or Error first if they must not throw.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Partial Class SigInitializeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds the return value; there are no ByRef slots exposed after it.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Partial Class SigCallCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same pattern: the error check runs first, so a failed call never reaches the array,
        ''' which may then be Nothing.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Partial Class UserPickupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Result unboxes slot 0 to Integer; a boxed non-numeric value there would make CType throw
        ''' InvalidCastException.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Partial Class UserRedirectCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Result is a Boolean, so a Nothing slot reads as False, which cannot be told apart from
        ''' an explicit False.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
End Namespace
