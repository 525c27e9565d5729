Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "   Declaration"

    Friend WithEvents GridColumn02 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn03 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn062 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn072 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn08 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn092 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn162 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn202 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn212 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn252 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn282 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn292 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn302 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn312 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn332 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn342 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn362 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn372 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn38 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn40 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn412 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn42 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn43 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn442 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn45 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn46 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn49 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn50 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn51 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn522 As System.Windows.Forms.DataGridViewTextBoxColumn
#End Region

End Class
