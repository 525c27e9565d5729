Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents EedColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EeeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EefColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EegColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EehColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EeiColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EejColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EekColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EelColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EemColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EenColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EeoColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EepColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EeqColumn As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents EerColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EesColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EetColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EeuColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EevColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EewColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ExColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EeyColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EezColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EfaColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EfbColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EfcColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EfdColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EfeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EffColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EfgColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EfhColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EfiColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EfjColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EfkColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EflColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EfmColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EfnColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EfoColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EfpColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EfqColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EfrColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EfsColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EftColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EfuColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EfvColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EfwColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EfxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EfyColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EfzColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EgaColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EgbColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EgcColumn As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
