<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DettagliConfinamentoColonna
    Inherits DevComponents.DotNetBar.Office2007Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DettagliConfinamentoColonna))
        Me.LabelX11 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.GroupPanel2 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.NRLBL = New DevComponents.DotNetBar.LabelX()
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX10 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX9 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.NRmdTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.NsdTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.RLBL = New DevComponents.DotNetBar.LabelX()
        Me.LabelX19 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX20 = New DevComponents.DotNetBar.LabelX()
        Me.NRmcdTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Nsd2TB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.GroupPanel3 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.LabelX21 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX16 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX23 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX15 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX22 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX14 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX18 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX13 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX17 = New DevComponents.DotNetBar.LabelX()
        Me.GroupPanel2.SuspendLayout()
        Me.GroupPanel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'LabelX11
        '
        resources.ApplyResources(Me.LabelX11, "LabelX11")
        '
        '
        '
        Me.LabelX11.BackgroundStyle.Class = ""
        Me.LabelX11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX11.Name = "LabelX11"
        '
        'LabelX6
        '
        resources.ApplyResources(Me.LabelX6, "LabelX6")
        '
        '
        '
        Me.LabelX6.BackgroundStyle.Class = ""
        Me.LabelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX6.Name = "LabelX6"
        '
        'LabelX5
        '
        resources.ApplyResources(Me.LabelX5, "LabelX5")
        '
        '
        '
        Me.LabelX5.BackgroundStyle.Class = ""
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX5.Name = "LabelX5"
        '
        'GroupPanel2
        '
        resources.ApplyResources(Me.GroupPanel2, "GroupPanel2")
        '
        '
        '
        Me.GroupPanel2.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel2.Controls.Add(Me.NRLBL)
        Me.GroupPanel2.Controls.Add(Me.LabelX11)
        Me.GroupPanel2.Controls.Add(Me.LabelX8)
        Me.GroupPanel2.Controls.Add(Me.LabelX6)
        Me.GroupPanel2.Controls.Add(Me.LabelX10)
        Me.GroupPanel2.Controls.Add(Me.LabelX2)
        Me.GroupPanel2.Controls.Add(Me.LabelX4)
        Me.GroupPanel2.Controls.Add(Me.LabelX3)
        Me.GroupPanel2.Controls.Add(Me.LabelX7)
        Me.GroupPanel2.Controls.Add(Me.LabelX5)
        Me.GroupPanel2.Controls.Add(Me.LabelX9)
        Me.GroupPanel2.Controls.Add(Me.LabelX1)
        Me.GroupPanel2.Controls.Add(Me.NRmdTB)
        Me.GroupPanel2.Controls.Add(Me.NsdTB)
        Me.GroupPanel2.DrawTitleBox = False
        Me.GroupPanel2.Name = "GroupPanel2"
        '
        '
        '
        Me.GroupPanel2.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanel2.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanel2.Style.BackColorGradientAngle = 90
        Me.GroupPanel2.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderBottomWidth = 1
        Me.GroupPanel2.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel2.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderLeftWidth = 1
        Me.GroupPanel2.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderRightWidth = 1
        Me.GroupPanel2.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderTopWidth = 1
        Me.GroupPanel2.Style.Class = ""
        Me.GroupPanel2.Style.CornerDiameter = 4
        Me.GroupPanel2.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel2.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel2.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel2.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel2.StyleMouseDown.Class = ""
        Me.GroupPanel2.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel2.StyleMouseOver.Class = ""
        Me.GroupPanel2.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'NRLBL
        '
        resources.ApplyResources(Me.NRLBL, "NRLBL")
        '
        '
        '
        Me.NRLBL.BackgroundStyle.Class = ""
        Me.NRLBL.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NRLBL.Name = "NRLBL"
        '
        'LabelX8
        '
        resources.ApplyResources(Me.LabelX8, "LabelX8")
        '
        '
        '
        Me.LabelX8.BackgroundStyle.Class = ""
        Me.LabelX8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX8.Name = "LabelX8"
        '
        'LabelX10
        '
        resources.ApplyResources(Me.LabelX10, "LabelX10")
        '
        '
        '
        Me.LabelX10.BackgroundStyle.Class = ""
        Me.LabelX10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX10.Name = "LabelX10"
        '
        'LabelX2
        '
        resources.ApplyResources(Me.LabelX2, "LabelX2")
        '
        '
        '
        Me.LabelX2.BackgroundStyle.Class = ""
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Name = "LabelX2"
        '
        'LabelX4
        '
        resources.ApplyResources(Me.LabelX4, "LabelX4")
        '
        '
        '
        Me.LabelX4.BackgroundStyle.Class = ""
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Name = "LabelX4"
        '
        'LabelX3
        '
        resources.ApplyResources(Me.LabelX3, "LabelX3")
        '
        '
        '
        Me.LabelX3.BackgroundStyle.Class = ""
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Name = "LabelX3"
        '
        'LabelX7
        '
        resources.ApplyResources(Me.LabelX7, "LabelX7")
        '
        '
        '
        Me.LabelX7.BackgroundStyle.Class = ""
        Me.LabelX7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX7.Name = "LabelX7"
        '
        'LabelX9
        '
        resources.ApplyResources(Me.LabelX9, "LabelX9")
        '
        '
        '
        Me.LabelX9.BackgroundStyle.Class = ""
        Me.LabelX9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX9.Name = "LabelX9"
        '
        'LabelX1
        '
        resources.ApplyResources(Me.LabelX1, "LabelX1")
        '
        '
        '
        Me.LabelX1.BackgroundStyle.Class = ""
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Name = "LabelX1"
        '
        'NRmdTB
        '
        resources.ApplyResources(Me.NRmdTB, "NRmdTB")
        '
        '
        '
        Me.NRmdTB.Border.Class = "TextBoxBorder"
        Me.NRmdTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.NRmdTB.ButtonCustom.DisplayPosition = CType(resources.GetObject("NRmdTB.ButtonCustom.DisplayPosition"), Integer)
        Me.NRmdTB.ButtonCustom.Image = CType(resources.GetObject("NRmdTB.ButtonCustom.Image"), System.Drawing.Image)
        Me.NRmdTB.ButtonCustom.Text = resources.GetString("NRmdTB.ButtonCustom.Text")
        '
        '
        '
        Me.NRmdTB.ButtonCustom2.DisplayPosition = CType(resources.GetObject("NRmdTB.ButtonCustom2.DisplayPosition"), Integer)
        Me.NRmdTB.ButtonCustom2.Image = CType(resources.GetObject("NRmdTB.ButtonCustom2.Image"), System.Drawing.Image)
        Me.NRmdTB.ButtonCustom2.Text = resources.GetString("NRmdTB.ButtonCustom2.Text")
        Me.NRmdTB.Name = "NRmdTB"
        '
        'NsdTB
        '
        resources.ApplyResources(Me.NsdTB, "NsdTB")
        '
        '
        '
        Me.NsdTB.Border.Class = "TextBoxBorder"
        Me.NsdTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.NsdTB.ButtonCustom.DisplayPosition = CType(resources.GetObject("NsdTB.ButtonCustom.DisplayPosition"), Integer)
        Me.NsdTB.ButtonCustom.Image = CType(resources.GetObject("NsdTB.ButtonCustom.Image"), System.Drawing.Image)
        Me.NsdTB.ButtonCustom.Text = resources.GetString("NsdTB.ButtonCustom.Text")
        '
        '
        '
        Me.NsdTB.ButtonCustom2.DisplayPosition = CType(resources.GetObject("NsdTB.ButtonCustom2.DisplayPosition"), Integer)
        Me.NsdTB.ButtonCustom2.Image = CType(resources.GetObject("NsdTB.ButtonCustom2.Image"), System.Drawing.Image)
        Me.NsdTB.ButtonCustom2.Text = resources.GetString("NsdTB.ButtonCustom2.Text")
        Me.NsdTB.Name = "NsdTB"
        '
        'RLBL
        '
        resources.ApplyResources(Me.RLBL, "RLBL")
        '
        '
        '
        Me.RLBL.BackgroundStyle.Class = ""
        Me.RLBL.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RLBL.Name = "RLBL"
        '
        'LabelX19
        '
        resources.ApplyResources(Me.LabelX19, "LabelX19")
        '
        '
        '
        Me.LabelX19.BackgroundStyle.Class = ""
        Me.LabelX19.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX19.Name = "LabelX19"
        '
        'LabelX20
        '
        resources.ApplyResources(Me.LabelX20, "LabelX20")
        '
        '
        '
        Me.LabelX20.BackgroundStyle.Class = ""
        Me.LabelX20.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX20.Name = "LabelX20"
        '
        'NRmcdTB
        '
        resources.ApplyResources(Me.NRmcdTB, "NRmcdTB")
        '
        '
        '
        Me.NRmcdTB.Border.Class = "TextBoxBorder"
        Me.NRmcdTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.NRmcdTB.ButtonCustom.DisplayPosition = CType(resources.GetObject("NRmcdTB.ButtonCustom.DisplayPosition"), Integer)
        Me.NRmcdTB.ButtonCustom.Image = CType(resources.GetObject("NRmcdTB.ButtonCustom.Image"), System.Drawing.Image)
        Me.NRmcdTB.ButtonCustom.Text = resources.GetString("NRmcdTB.ButtonCustom.Text")
        '
        '
        '
        Me.NRmcdTB.ButtonCustom2.DisplayPosition = CType(resources.GetObject("NRmcdTB.ButtonCustom2.DisplayPosition"), Integer)
        Me.NRmcdTB.ButtonCustom2.Image = CType(resources.GetObject("NRmcdTB.ButtonCustom2.Image"), System.Drawing.Image)
        Me.NRmcdTB.ButtonCustom2.Text = resources.GetString("NRmcdTB.ButtonCustom2.Text")
        Me.NRmcdTB.Name = "NRmcdTB"
        '
        'Nsd2TB
        '
        resources.ApplyResources(Me.Nsd2TB, "Nsd2TB")
        '
        '
        '
        Me.Nsd2TB.Border.Class = "TextBoxBorder"
        Me.Nsd2TB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.Nsd2TB.ButtonCustom.DisplayPosition = CType(resources.GetObject("Nsd2TB.ButtonCustom.DisplayPosition"), Integer)
        Me.Nsd2TB.ButtonCustom.Image = CType(resources.GetObject("Nsd2TB.ButtonCustom.Image"), System.Drawing.Image)
        Me.Nsd2TB.ButtonCustom.Text = resources.GetString("Nsd2TB.ButtonCustom.Text")
        '
        '
        '
        Me.Nsd2TB.ButtonCustom2.DisplayPosition = CType(resources.GetObject("Nsd2TB.ButtonCustom2.DisplayPosition"), Integer)
        Me.Nsd2TB.ButtonCustom2.Image = CType(resources.GetObject("Nsd2TB.ButtonCustom2.Image"), System.Drawing.Image)
        Me.Nsd2TB.ButtonCustom2.Text = resources.GetString("Nsd2TB.ButtonCustom2.Text")
        Me.Nsd2TB.Name = "Nsd2TB"
        '
        'GroupPanel3
        '
        resources.ApplyResources(Me.GroupPanel3, "GroupPanel3")
        '
        '
        '
        Me.GroupPanel3.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel3.Controls.Add(Me.RLBL)
        Me.GroupPanel3.Controls.Add(Me.LabelX21)
        Me.GroupPanel3.Controls.Add(Me.LabelX16)
        Me.GroupPanel3.Controls.Add(Me.LabelX23)
        Me.GroupPanel3.Controls.Add(Me.LabelX19)
        Me.GroupPanel3.Controls.Add(Me.LabelX15)
        Me.GroupPanel3.Controls.Add(Me.LabelX22)
        Me.GroupPanel3.Controls.Add(Me.LabelX20)
        Me.GroupPanel3.Controls.Add(Me.NRmcdTB)
        Me.GroupPanel3.Controls.Add(Me.LabelX14)
        Me.GroupPanel3.Controls.Add(Me.LabelX18)
        Me.GroupPanel3.Controls.Add(Me.Nsd2TB)
        Me.GroupPanel3.Controls.Add(Me.LabelX13)
        Me.GroupPanel3.Controls.Add(Me.LabelX17)
        Me.GroupPanel3.DrawTitleBox = False
        Me.GroupPanel3.Name = "GroupPanel3"
        '
        '
        '
        Me.GroupPanel3.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanel3.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanel3.Style.BackColorGradientAngle = 90
        Me.GroupPanel3.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel3.Style.BorderBottomWidth = 1
        Me.GroupPanel3.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel3.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel3.Style.BorderLeftWidth = 1
        Me.GroupPanel3.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel3.Style.BorderRightWidth = 1
        Me.GroupPanel3.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel3.Style.BorderTopWidth = 1
        Me.GroupPanel3.Style.Class = ""
        Me.GroupPanel3.Style.CornerDiameter = 4
        Me.GroupPanel3.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel3.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel3.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel3.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel3.StyleMouseDown.Class = ""
        Me.GroupPanel3.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel3.StyleMouseOver.Class = ""
        Me.GroupPanel3.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'LabelX21
        '
        resources.ApplyResources(Me.LabelX21, "LabelX21")
        '
        '
        '
        Me.LabelX21.BackgroundStyle.Class = ""
        Me.LabelX21.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX21.Name = "LabelX21"
        '
        'LabelX16
        '
        resources.ApplyResources(Me.LabelX16, "LabelX16")
        '
        '
        '
        Me.LabelX16.BackgroundStyle.Class = ""
        Me.LabelX16.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX16.Name = "LabelX16"
        '
        'LabelX23
        '
        resources.ApplyResources(Me.LabelX23, "LabelX23")
        '
        '
        '
        Me.LabelX23.BackgroundStyle.Class = ""
        Me.LabelX23.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX23.Name = "LabelX23"
        '
        'LabelX15
        '
        resources.ApplyResources(Me.LabelX15, "LabelX15")
        '
        '
        '
        Me.LabelX15.BackgroundStyle.Class = ""
        Me.LabelX15.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX15.Name = "LabelX15"
        '
        'LabelX22
        '
        resources.ApplyResources(Me.LabelX22, "LabelX22")
        '
        '
        '
        Me.LabelX22.BackgroundStyle.Class = ""
        Me.LabelX22.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX22.Name = "LabelX22"
        '
        'LabelX14
        '
        resources.ApplyResources(Me.LabelX14, "LabelX14")
        '
        '
        '
        Me.LabelX14.BackgroundStyle.Class = ""
        Me.LabelX14.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX14.Name = "LabelX14"
        '
        'LabelX18
        '
        resources.ApplyResources(Me.LabelX18, "LabelX18")
        '
        '
        '
        Me.LabelX18.BackgroundStyle.Class = ""
        Me.LabelX18.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX18.Name = "LabelX18"
        '
        'LabelX13
        '
        resources.ApplyResources(Me.LabelX13, "LabelX13")
        '
        '
        '
        Me.LabelX13.BackgroundStyle.Class = ""
        Me.LabelX13.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX13.Name = "LabelX13"
        '
        'LabelX17
        '
        resources.ApplyResources(Me.LabelX17, "LabelX17")
        '
        '
        '
        Me.LabelX17.BackgroundStyle.Class = ""
        Me.LabelX17.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX17.Name = "LabelX17"
        '
        'DettagliConfinamentoColonna
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GroupPanel2)
        Me.Controls.Add(Me.GroupPanel3)
        Me.DoubleBuffered = True
        Me.EnableGlass = False
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DettagliConfinamentoColonna"
        Me.GroupPanel2.ResumeLayout(False)
        Me.GroupPanel2.PerformLayout()
        Me.GroupPanel3.ResumeLayout(False)
        Me.GroupPanel3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LabelX11 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents GroupPanel2 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents NRLBL As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents NRmdTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents NsdTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents RLBL As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX19 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX20 As DevComponents.DotNetBar.LabelX
    Friend WithEvents NRmcdTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Nsd2TB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents GroupPanel3 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX10 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX9 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX21 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX16 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX23 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX15 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX22 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX14 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX18 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX13 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX17 As DevComponents.DotNetBar.LabelX
End Class
