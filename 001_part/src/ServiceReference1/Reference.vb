' CompositeType is a data contract that carries a Boolean and a string between this client and a
' WCF service. It keeps any members it does not declare in ExtensionData, so they survive a round
' trip, and it raises PropertyChanged when a setter changes a value. Service1Client derives from
' ClientBase and forwards each IService1 operation straight to the channel proxy that the base
' class builds, so every method is a synchronous remote call. The constructor overloads only
' decide how the endpoint is found: by configuration name, with an optional address override, or
' from an explicit binding and address.
Namespace ServiceReference1
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="CompositeType", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfService1"),  _
     System.SerializableAttribute()>  _
    Public Class CompositeType
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' This field is excluded from binary serialization, which the SerializableAttribute
        ''' enables. The data contract serializer fills it through the ExtensionData property
        ''' instead.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        ''' <summary>
        ''' OptionalField lets binary deserialization accept a stream that lacks this field, which
        ''' then stays False.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BoolValueField As Boolean

        ''' <summary>
        ''' When this field is absent from a binary stream it stays Nothing, so readers must handle
        ''' a null StringValue.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StringValueField As String

        ''' <summary>
        ''' This property holds members sent by the service that this class does not declare, so
        ''' returning the same object to the service keeps them. It is hidden from designer property
        ''' grids.
        ''' </summary>
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property BoolValue() As Boolean
            Get
                Return Me.BoolValueField
            End Get
            Set
                ' The Equals test means that assigning the current value raises no event; only a
                ' real change notifies listeners.
                If (Me.BoolValueField.Equals(value) <> true) Then
                    Me.BoolValueField = value
                    Me.RaisePropertyChanged("BoolValue")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property StringValue() As String
            Get
                Return Me.StringValueField
            End Get
            Set
                ' This compares references, not text. Assigning an equal but distinct string still
                ' raises PropertyChanged, while assigning Nothing when the field is already
                ' Nothing does not.
                If (Object.ReferenceEquals(Me.StringValueField, value) <> true) Then
                    Me.StringValueField = value
                    Me.RaisePropertyChanged("StringValue")
                End If
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' PropertyChangedEvent is the backing delegate that VB creates for the event. Copying
            ' it to a local first means a handler removed between the test and the call cannot
            ' cause a null invocation.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

End Namespace


Namespace ServiceReference1

    ''' <summary>
    ''' Each method blocks until the service replies. Communication failures, timeouts and service
    ''' faults surface as exceptions from the call itself.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
    Public Class Service1Client
        Inherits System.ServiceModel.ClientBase(Of 学业水平考试模拟.ServiceReference1.IService1)
        Implements 学业水平考试模拟.ServiceReference1.IService1

        ''' <summary>
        ''' This reads the endpoint for the IService1 contract from the application configuration,
        ''' and ClientBase throws if that lookup is ambiguous or finds nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub

        ''' <summary>
        ''' The string address replaces the configured address, but the binding and behaviours still
        ''' come from the named configuration entry.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' This overload needs no configuration file, because both the binding and the address are
        ''' supplied in code.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub

        Public Function tuichu(ByVal 用户名 As String, ByVal mima As String) As Integer Implements 学业水平考试模拟.ServiceReference1.IService1.tuichu
            ' Channel opens the client on first use; the Integer result is whatever the service
            ' returns, unchanged.
            Return MyBase.Channel.tuichu(用户名, mima)
        End Function

        Public Function denglu(ByVal 用户名 As String, ByVal mima As String) As Integer Implements 学业水平考试模拟.ServiceReference1.IService1.denglu
            Return MyBase.Channel.denglu(用户名, mima)
        End Function

        Public Function xitong() As String Implements 学业水平考试模拟.ServiceReference1.IService1.xitong
            Return MyBase.Channel.xitong()
        End Function

        Public Function hedui(ByVal 账号 As String, ByVal 密码 As String) As String Implements 学业水平考试模拟.ServiceReference1.IService1.hedui
            Return MyBase.Channel.hedui(账号, 密码)
        End Function

        ''' <summary>
        ''' All arguments are positional and several share a type, so swapping 账号 and 密码, or 模块 and
        ''' 身份, still compiles and is sent as given.
        ''' </summary>
        Public Function zhuce(ByVal 账号 As String, ByVal 密码 As String, ByVal 学校 As String, ByVal 模块 As Integer, ByVal 身份 As Integer, ByVal 姓名 As String, ByVal 教师 As String) As Integer Implements 学业水平考试模拟.ServiceReference1.IService1.zhuce
            Return MyBase.Channel.zhuce(账号, 密码, 学校, 模块, 身份, 姓名, 教师)
        End Function

        ''' <summary>
        ''' The whole array travels in one reply, so its size is bounded by the binding's maximum
        ''' received message size.
        ''' </summary>
        Public Function chuantu(ByVal value As Integer) As Byte() Implements 学业水平考试模拟.ServiceReference1.IService1.chuantu
            Return MyBase.Channel.chuantu(value)
        End Function

        Public Function helloworld(ByVal value As Integer) As String Implements 学业水平考试模拟.ServiceReference1.IService1.helloworld
            Return MyBase.Channel.helloworld(value)
        End Function

        Public Function GetData(ByVal value As Integer) As String Implements 学业水平考试模拟.ServiceReference1.IService1.GetData
            Return MyBase.Channel.GetData(value)
        End Function

        ''' <summary>
        ''' The argument is serialized by value. The service's changes appear only in the returned
        ''' instance, which is a new object, not composite.
        ''' </summary>
        Public Function GetDataUsingDataContract(ByVal composite As 学业水平考试模拟.ServiceReference1.CompositeType) As 学业水平考试模拟.ServiceReference1.CompositeType Implements 学业水平考试模拟.ServiceReference1.IService1.GetDataUsingDataContract
            Return MyBase.Channel.GetDataUsingDataContract(composite)
        End Function
    End Class

End Namespace
