Partial Class Form9
    Inherits System.Windows.Forms.Form

    Friend WithEvents MainGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents DoubleClickLabel01 As System.Windows.Forms.Label
    Friend WithEvents DoubleClickLabel02 As System.Windows.Forms.Label
    Friend WithEvents DoubleClickLabel03 As System.Windows.Forms.Label
    Friend WithEvents DoubleClickLabel04 As System.Windows.Forms.Label
    Friend WithEvents DoubleClickLabel05 As System.Windows.Forms.Label
    Friend WithEvents DoubleClickLabel06 As System.Windows.Forms.Label
    Friend WithEvents DoubleClickLabel07 As System.Windows.Forms.Label
    Friend WithEvents DoubleClickLabel08 As System.Windows.Forms.Label
    Friend WithEvents DoubleClickLabel09 As System.Windows.Forms.Label
    Friend WithEvents DoubleClickLabel10 As System.Windows.Forms.Label
    Friend WithEvents DoubleClickLabel11 As System.Windows.Forms.Label
    Friend WithEvents DoubleClickLabel12 As System.Windows.Forms.Label
    Friend WithEvents DoubleClickLabel13 As System.Windows.Forms.Label
    Friend WithEvents DoubleClickLabel14 As System.Windows.Forms.Label
    Friend WithEvents DoubleClickLabel15 As System.Windows.Forms.Label
    Friend WithEvents DoubleClickLabel16 As System.Windows.Forms.Label
    Friend WithEvents DoubleClickLabel17 As System.Windows.Forms.Label
    Friend WithEvents DoubleClickLabel18 As System.Windows.Forms.Label
    Friend WithEvents DoubleClickLabel19 As System.Windows.Forms.Label
    Friend WithEvents DoubleClickLabel20 As System.Windows.Forms.Label
    Friend WithEvents DoubleClickLabel21 As System.Windows.Forms.Label
    Friend WithEvents DoubleClickLabel22 As System.Windows.Forms.Label
    Friend WithEvents DoubleClickLabel23 As System.Windows.Forms.Label
    Friend WithEvents DoubleClickLabel24 As System.Windows.Forms.Label
    Friend WithEvents DoubleClickLabel25 As System.Windows.Forms.Label
    Friend WithEvents DoubleClickLabel26 As System.Windows.Forms.Label
    Friend WithEvents DoubleClickLabel27 As System.Windows.Forms.Label
    Friend WithEvents DoubleClickLabel28 As System.Windows.Forms.Label
    Friend WithEvents DoubleClickLabel29 As System.Windows.Forms.Label
    Friend WithEvents DoubleClickLabel30 As System.Windows.Forms.Label
    Friend WithEvents DoubleClickLabel31 As System.Windows.Forms.Label
    Friend WithEvents DoubleClickLabel32 As System.Windows.Forms.Label
    Friend WithEvents DoubleClickLabel33 As System.Windows.Forms.Label
    Friend WithEvents DoubleClickLabel34 As System.Windows.Forms.Label
    Friend WithEvents DoubleClickLabel35 As System.Windows.Forms.Label
    Friend WithEvents DoubleClickLabel36 As System.Windows.Forms.Label
    Friend WithEvents DoubleClickLabel37 As System.Windows.Forms.Label
    Friend WithEvents DoubleClickLabel38 As System.Windows.Forms.Label
    Friend WithEvents DoubleClickLabel39 As System.Windows.Forms.Label
    Friend WithEvents DoubleClickLabel40 As System.Windows.Forms.Label
    Friend WithEvents DoubleClickLabel41 As System.Windows.Forms.Label
End Class
