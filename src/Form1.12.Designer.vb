Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents ExhibitedColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HtmlFileColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
