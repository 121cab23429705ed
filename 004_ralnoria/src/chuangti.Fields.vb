' Windows Forms form whose constructor builds its controls through InitializeComponent, and whose
' Dispose frees the component container before disposing the base form.
Partial Public Class chuangti
    Inherits System.Windows.Forms.Form

    Dim components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The integer 0 converts implicitly, so these String fields start as "0".
    ''' </summary>
    Dim 宽比例 As String = 0
    Dim 高比例 As String = 0
    Public Sub New()

        InitializeComponent()

    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are freed only on explicit disposal, and the Finally still runs the base
            ' Dispose if that throws.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Dim id As Integer = 0

    Dim kaiqituodong As Boolean = False

    Public guanbi As Boolean = False


End Class
