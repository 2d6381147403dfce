Partial Class excelimport
    Inherits System.Windows.Forms.Form

End Class
