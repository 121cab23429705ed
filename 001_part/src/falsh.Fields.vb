' Declares the form's shared state (an adapter over the 控件 table, position and count fields, a
' string grid and flags) plus its construction and disposal.
Imports System.Data.OleDb
Partial Public Class falsh
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Dim _controlAdapter As New OleDbDataAdapter("select * from 控件", Session.GlobalState.BankConnection)
    Public Position As Integer = 0
    Public ImageCount As Integer = 0
    Public guanbi As Boolean = False
    ''' <summary>
    ''' VB array bounds are inclusive, so this is 4 by 100 cells, indexed 0–3 and 0–99.
    ''' </summary>
    Dim _answerGrid(3, 99) As String
    Dim _isDirty As Boolean = False
    Dim _isLoaded As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally runs base disposal even if disposing the components throws.
        Try
            If disposing AndAlso _components IsNot Nothing Then
                _components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
