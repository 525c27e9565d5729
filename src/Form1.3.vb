Imports Microsoft.Office.Interop
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These fields are WithEvents, so any Handles clause naming one attaches when a control is
    ''' assigned to the field and detaches when it is replaced or set to Nothing. Renaming a field
    ''' breaks every Handles clause that names it.
    ''' </summary>
    Friend WithEvents SetTextColumn01 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn02 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn03 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn04 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn05 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn06 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn07 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn08 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn09 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GetTextColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn34 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn36 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn37 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn38 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn39 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn40 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn41 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn42 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Handlers tied to this item through Handles follow whatever instance the field holds, so
    ''' swapping the item at run time moves its handlers with it.
    ''' </summary>
    Friend WithEvents SetMenuItem43 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SetCheckBox44 As System.Windows.Forms.CheckBox
    Friend WithEvents SetTabPage45 As System.Windows.Forms.TabPage
    Friend WithEvents SetTextColumn46 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn47 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn48 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' This column holds images rather than text, so code that reads every grid column's cell
    ''' values as strings must skip it.
    ''' </summary>
    Friend WithEvents SetImageColumn49 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents SetTextColumn50 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetTextColumn51 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn012 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
