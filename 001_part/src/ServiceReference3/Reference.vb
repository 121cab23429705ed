' CompositeType uses the same contract name and namespace as in ServiceReference1, so the two
' serialize identically, yet they remain separate types that must be copied member by member to
' convert. Service1Client forwards calls to a third IService1 contract. It shares some operation
' names with ServiceReference1 but adds parameters: hedui gains qt, and denglu gains 随机码 and 电脑码.
' It also adds newtuichu, newhedui, 完善信息 and ChangePassword. Because the signatures differ, the
' operation names alone do not tell the references apart, and callers must use the client that
' matches the service they target.
Namespace ServiceReference3
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="CompositeType", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfService1"),  _
     System.SerializableAttribute()>  _
    Public Class CompositeType
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This storage for unknown members is skipped by binary serialization and filled only by
        ''' the data contract serializer.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField allows binary streams without this field to deserialize, leaving False.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BoolValueField As Boolean
        
        ''' <summary>
        ''' A missing member leaves this field as Nothing after binary deserialization.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StringValueField As String
        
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
                ' PropertyChanged fires only when the new Boolean differs from the stored one.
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
                ' Because of the reference comparison, a distinct but equal string triggers a
                ' notification, and Nothing replacing Nothing does not.
                If (Object.ReferenceEquals(Me.StringValueField, value) <> true) Then
                    Me.StringValueField = value
                    Me.RaisePropertyChanged("StringValue")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The local copy of the event delegate prevents a null call if the last handler
            ' detaches after the check.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace


Namespace ServiceReference3
    
    ''' <summary>
    ''' Calls are synchronous and share the one channel that ClientBase creates on the first call.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Service1Client
        Inherits System.ServiceModel.ClientBase(Of 学业水平考试模拟.ServiceReference3.IService1)
        Implements 学业水平考试模拟.ServiceReference3.IService1
        
        ''' <summary>
        ''' This overload requires a usable configuration entry for this contract in the application
        ''' configuration.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' The binding comes from the named configuration entry, and only the address is replaced
        ''' by the string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Both the binding and the address are supplied in code, so no configuration entry is
        ''' read.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Unlike hedui in ServiceReference1, this version takes a third argument, qt, and calls
        ''' written for the two-argument form do not compile against it.
        ''' </summary>
        Public Function hedui(ByVal 账号 As String, ByVal 密码 As String, ByVal qt As Integer) As String Implements 学业水平考试模拟.ServiceReference3.IService1.hedui
            Return MyBase.Channel.hedui(账号, 密码, qt)
        End Function
        
        ''' <summary>
        ''' 随机 is an Integer here, while newhedui takes 随机码 as a String, so the same value must be
        ''' converted differently for each call.
        ''' </summary>
        Public Function newtuichu(ByVal 用户名 As String, ByVal mima As String, ByVal 随机 As Integer, ByVal tcm As String) As Integer Implements 学业水平考试模拟.ServiceReference3.IService1.newtuichu
            Return MyBase.Channel.newtuichu(用户名, mima, 随机, tcm)
        End Function
        
        ''' <summary>
        ''' All five arguments are Strings, so an ordering mistake compiles and is sent to the
        ''' service unchanged.
        ''' </summary>
        Public Function newhedui(ByVal 账号 As String, ByVal 密码 As String, ByVal yz As String, ByVal 随机码 As String, ByVal 电脑码 As String) As String Implements 学业水平考试模拟.ServiceReference3.IService1.newhedui
            Return MyBase.Channel.newhedui(账号, 密码, yz, 随机码, 电脑码)
        End Function
        
        Public Function 完善信息(ByVal 卡号 As String, ByVal mima As String, ByVal 学校 As String, ByVal 邮箱 As String, ByVal 姓名 As String, ByVal 模块 As Integer) As Integer Implements 学业水平考试模拟.ServiceReference3.IService1.完善信息
            Return MyBase.Channel.完善信息(卡号, mima, 学校, 邮箱, 姓名, 模块)
        End Function
        
        ''' <summary>
        ''' 密码 comes before 用户名 and mima, an order unlike the other operations that take 用户名 first,
        ''' and swapping these Strings is not caught at compile time.
        ''' </summary>
        Public Function ChangePassword(ByVal 密码 As String, ByVal 用户名 As String, ByVal mima As String) As Integer Implements 学业水平考试模拟.ServiceReference3.IService1.ChangePassword
            Return MyBase.Channel.ChangePassword(密码, 用户名, mima)
        End Function
        
        ''' <summary>
        ''' This version requires 随机码 and 电脑码 in addition to 用户名 and mima, and its Integer result is
        ''' passed back unchanged.
        ''' </summary>
        Public Function denglu(ByVal 用户名 As String, ByVal mima As String, ByVal 随机码 As Integer, ByVal 电脑码 As String) As Integer Implements 学业水平考试模拟.ServiceReference3.IService1.denglu
            Return MyBase.Channel.denglu(用户名, mima, 随机码, 电脑码)
        End Function
        
        Public Function xitong() As String Implements 学业水平考试模拟.ServiceReference3.IService1.xitong
            Return MyBase.Channel.xitong()
        End Function
        
        ''' <summary>
        ''' The signature matches zhuce in ServiceReference1, but the call goes to whichever
        ''' endpoint this client was built with.
        ''' </summary>
        Public Function zhuce(ByVal 账号 As String, ByVal 密码 As String, ByVal 学校 As String, ByVal 模块 As Integer, ByVal 身份 As Integer, ByVal 姓名 As String, ByVal 教师 As String) As Integer Implements 学业水平考试模拟.ServiceReference3.IService1.zhuce
            Return MyBase.Channel.zhuce(账号, 密码, 学校, 模块, 身份, 姓名, 教师)
        End Function
        
        ''' <summary>
        ''' The image or file bytes arrive in a single reply, bounded by the binding's message size
        ''' limit.
        ''' </summary>
        Public Function chuantu(ByVal value As Integer) As Byte() Implements 学业水平考试模拟.ServiceReference3.IService1.chuantu
            Return MyBase.Channel.chuantu(value)
        End Function
        
        Public Function helloworld(ByVal value As Integer) As String Implements 学业水平考试模拟.ServiceReference3.IService1.helloworld
            Return MyBase.Channel.helloworld(value)
        End Function
        
        Public Function GetData(ByVal value As Integer) As String Implements 学业水平考试模拟.ServiceReference3.IService1.GetData
            Return MyBase.Channel.GetData(value)
        End Function
        
        ''' <summary>
        ''' The returned CompositeType is a new deserialized object, and any unknown members the
        ''' service sent are kept in its ExtensionData.
        ''' </summary>
        Public Function GetDataUsingDataContract(ByVal composite As 学业水平考试模拟.ServiceReference3.CompositeType) As 学业水平考试模拟.ServiceReference3.CompositeType Implements 学业水平考试模拟.ServiceReference3.IService1.GetDataUsingDataContract
            Return MyBase.Channel.GetDataUsingDataContract(composite)
        End Function
    End Class
End Namespace
