' CompositeType has the same shape as in the other references, but its data contract namespace
' differs, so on the wire it is a different type. Service1Client forwards calls to a separate
' IService1 contract whose operations return Byte(), String, Integer or System.Data.DataSet. Six
' of these operations take yz followed by 账号 as their first two arguments. The client passes every
' argument through without checking it and returns the service's reply unchanged.
Namespace ServiceReference2
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="CompositeType", [Namespace]:="http://schemas.datacontract.org/2004/07/_3ycaojilu"),  _
     System.SerializableAttribute()>  _
    Public Class CompositeType
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This field is marked NonSerialized so that binary serialization skips it; data contract
        ''' serialization reaches it through the ExtensionData property.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField means an older binary stream that lacks this member still deserializes and
        ''' leaves the default False.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BoolValueField As Boolean
        
        ''' <summary>
        ''' When this member is absent the field stays Nothing.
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
                ' Setting the same Boolean again is a no-op and raises no PropertyChanged.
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
                ' The test is by reference, so an equal string held in a different instance still
                ' counts as a change and notifies listeners.
                If (Object.ReferenceEquals(Me.StringValueField, value) <> true) Then
                    Me.StringValueField = value
                    Me.RaisePropertyChanged("StringValue")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Reading the backing delegate into a local guards against a handler being removed
            ' between the null test and the invocation.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace


Namespace ServiceReference2
    
    ''' <summary>
    ''' This client is a distinct type from the client in ServiceReference1, even though both are
    ''' named Service1Client, so code must qualify which reference it means.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Service1Client
        Inherits System.ServiceModel.ClientBase(Of 学业水平考试模拟.ServiceReference2.IService1)
        Implements 学业水平考试模拟.ServiceReference2.IService1
        
        ''' <summary>
        ''' The endpoint comes entirely from the application configuration entry for this contract.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' A string remoteAddress overrides only the address; the named configuration still
        ''' supplies the binding.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' The file contents come back as one array in a single message, limited by the binding's
        ''' maximum received message size.
        ''' </summary>
        Public Function 二进制传递(ByVal 文件名 As String) As Byte() Implements 学业水平考试模拟.ServiceReference2.IService1.二进制传递
            Return MyBase.Channel.二进制传递(文件名)
        End Function
        
        Public Function ceshi(ByVal suijishu As String, ByVal suijishu1 As String) As String Implements 学业水平考试模拟.ServiceReference2.IService1.ceshi
            Return MyBase.Channel.ceshi(suijishu, suijishu1)
        End Function
        
        ''' <summary>
        ''' yz and 账号 are forwarded as plain strings, and the String result is returned as the
        ''' service produced it.
        ''' </summary>
        Public Function 解析(ByVal yz As String, ByVal 账号 As String, ByVal 题库 As Integer, ByVal 题号 As Integer) As String Implements 学业水平考试模拟.ServiceReference2.IService1.解析
            Return MyBase.Channel.解析(yz, 账号, 题库, 题号)
        End Function
        
        Public Function 加入解析(ByVal 账号 As String, ByVal 题库 As Integer, ByVal 题号 As Integer, ByVal 地址 As String) As Integer Implements 学业水平考试模拟.ServiceReference2.IService1.加入解析
            Return MyBase.Channel.加入解析(账号, 题库, 题号, 地址)
        End Function
        
        ''' <summary>
        ''' A DataSet result is rebuilt on the client from its XML serialization, so it is a fresh
        ''' copy; changes to it are not sent back.
        ''' </summary>
        Public Function 系统设置(ByVal value As Integer) As System.Data.DataSet Implements 学业水平考试模拟.ServiceReference2.IService1.系统设置
            Return MyBase.Channel.系统设置(value)
        End Function
        
        ''' <summary>
        ''' 条数 and 页号 are forwarded as given; the client applies no range check, so zero or negative
        ''' values reach the service.
        ''' </summary>
        Public Function 最新记录(ByVal yz As String, ByVal 账号 As String, ByVal 条数 As Integer, ByVal 页号 As Integer) As System.Data.DataSet Implements 学业水平考试模拟.ServiceReference2.IService1.最新记录
            Return MyBase.Channel.最新记录(yz, 账号, 条数, 页号)
        End Function
        
        Public Function 传前3(ByVal yz As String, ByVal 账号 As String, ByVal value As Integer, ByVal 学校 As String) As System.Data.DataSet Implements 学业水平考试模拟.ServiceReference2.IService1.传前3
            Return MyBase.Channel.传前3(yz, 账号, value, 学校)
        End Function
        
        ''' <summary>
        ''' This call has seven positional arguments, with two Integers (时间 and 分数) next to each
        ''' other, so swapping them compiles silently.
        ''' </summary>
        Public Function 记录考试(ByVal yz As String, ByVal 账号 As String, ByVal 套题 As String, ByVal 学校 As String, ByVal 姓名 As String, ByVal 时间 As Integer, ByVal 分数 As Integer) As Integer Implements 学业水平考试模拟.ServiceReference2.IService1.记录考试
            Return MyBase.Channel.记录考试(yz, 账号, 套题, 学校, 姓名, 时间, 分数)
        End Function
        
        ''' <summary>
        ''' Here 题库 is a String, while 记录试题 takes 题库号 as an Integer, so values must be converted
        ''' before they are passed.
        ''' </summary>
        Public Function 载入答题(ByVal yz As String, ByVal 账号 As String, ByVal 题库 As String, ByVal 套题 As String) As System.Data.DataSet Implements 学业水平考试模拟.ServiceReference2.IService1.载入答题
            Return MyBase.Channel.载入答题(yz, 账号, 题库, 套题)
        End Function
        
        Public Function 记录试题(ByVal yz As String, ByVal 账号 As String, ByVal 题库号 As Integer, ByVal 题号 As Integer, ByVal 得分 As Integer) As Integer Implements 学业水平考试模拟.ServiceReference2.IService1.记录试题
            Return MyBase.Channel.记录试题(yz, 账号, 题库号, 题号, 得分)
        End Function
        
        Public Function GetData(ByVal value As Integer) As String Implements 学业水平考试模拟.ServiceReference2.IService1.GetData
            Return MyBase.Channel.GetData(value)
        End Function
        
        ''' <summary>
        ''' composite is copied across the channel, and the returned object is separate from the
        ''' argument.
        ''' </summary>
        Public Function GetDataUsingDataContract(ByVal composite As 学业水平考试模拟.ServiceReference2.CompositeType) As 学业水平考试模拟.ServiceReference2.CompositeType Implements 学业水平考试模拟.ServiceReference2.IService1.GetDataUsingDataContract
            Return MyBase.Channel.GetDataUsingDataContract(composite)
        End Function
    End Class
End Namespace
