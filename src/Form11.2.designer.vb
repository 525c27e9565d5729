Partial Class Form11
    Inherits System.Windows.Forms.Form

    Private WithEvents ListViewSlot01 As System.Windows.Forms.ListView
End Class
