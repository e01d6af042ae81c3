Partial Class GOPRI
    Inherits System.Windows.Forms.Form

    Friend WithEvents PrintDocument32 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDocument33 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDocument34 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDocument26 As System.Drawing.Printing.PrintDocument

End Class
