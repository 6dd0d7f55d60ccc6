Partial Class MainForm
    Inherits DevComponents.DotNetBar.Office2007Form

End Class
