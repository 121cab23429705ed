Option Strict Off
Option Explicit On


''' <summary>
''' The typed DataSet of the question bank da.wb; only what the designers use.
''' </summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class daDataSet
    Inherits Global.System.Data.DataSet
End Class

Namespace daDataSetTableAdapters
    
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class 选择TableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Public Property ClearBeforeFill() As Boolean
    End Class
End Namespace
