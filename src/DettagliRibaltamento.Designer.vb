<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DettagliRibaltamento
    Inherits DevComponents.DotNetBar.Office2007Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DettagliRibaltamento))
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.NRTOPLBL = New DevComponents.DotNetBar.LabelX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.M0dtopTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.MsdtopTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.GroupPanel1 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.GroupPanel3 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.NRBASELBL = New DevComponents.DotNetBar.LabelX()
        Me.LabelX13 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX14 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX15 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX16 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX17 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX18 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX19 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX20 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX21 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX22 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX23 = New DevComponents.DotNetBar.LabelX()
        Me.M0dbaseTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.MsdbaseTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.GroupPanel2 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.LabelX10 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX11 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX9 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.GroupPanel4 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.GroupPanel5 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.RBASELBL = New DevComponents.DotNetBar.LabelX()
        Me.LabelX25 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX26 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX27 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX28 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX29 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX30 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX31 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX32 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX33 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX34 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX35 = New DevComponents.DotNetBar.LabelX()
        Me.MRdBaseTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Msd2BaseTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.GroupPanel6 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.RTOPLBL = New DevComponents.DotNetBar.LabelX()
        Me.LabelX37 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX38 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX39 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX40 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX41 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX42 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX43 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX44 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX45 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX46 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX47 = New DevComponents.DotNetBar.LabelX()
        Me.MrdTopTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Msd2topTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.GroupPanel7 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.GroupPanel8 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.GroupPanel9 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.VRBASELBL = New DevComponents.DotNetBar.LabelX()
        Me.LabelX49 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX50 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX51 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX52 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX53 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX54 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX55 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX56 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX57 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX58 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX59 = New DevComponents.DotNetBar.LabelX()
        Me.VrdmbaseTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Vsd2TB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.GroupPanel10 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.VRTOPLBL = New DevComponents.DotNetBar.LabelX()
        Me.LabelX61 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX62 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX63 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX64 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX65 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX66 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX67 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX68 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX69 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX70 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX71 = New DevComponents.DotNetBar.LabelX()
        Me.VrdmtopTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.VsdTB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.GroupPanel1.SuspendLayout()
        Me.GroupPanel3.SuspendLayout()
        Me.GroupPanel2.SuspendLayout()
        Me.GroupPanel4.SuspendLayout()
        Me.GroupPanel5.SuspendLayout()
        Me.GroupPanel6.SuspendLayout()
        Me.GroupPanel7.SuspendLayout()
        Me.GroupPanel8.SuspendLayout()
        Me.GroupPanel9.SuspendLayout()
        Me.GroupPanel10.SuspendLayout()
        Me.SuspendLayout()
        '
        'LabelX2
        '
        Me.LabelX2.AutoSize = True
        '
        '
        '
        Me.LabelX2.BackgroundStyle.Class = ""
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX2.Location = New System.Drawing.Point(22, 11)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(26, 12)
        Me.LabelX2.TabIndex = 2
        Me.LabelX2.Text = "Sd,top"
        '
        'LabelX4
        '
        Me.LabelX4.AutoSize = True
        '
        '
        '
        Me.LabelX4.BackgroundStyle.Class = ""
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Location = New System.Drawing.Point(168, 30)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(37, 15)
        Me.LabelX4.TabIndex = 2
        Me.LabelX4.Text = "kNm/m"
        '
        'LabelX3
        '
        Me.LabelX3.AutoSize = True
        '
        '
        '
        Me.LabelX3.BackgroundStyle.Class = ""
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Location = New System.Drawing.Point(168, 4)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(37, 15)
        Me.LabelX3.TabIndex = 2
        Me.LabelX3.Text = "kNm/m"
        '
        'NRTOPLBL
        '
        Me.NRTOPLBL.AutoSize = True
        '
        '
        '
        Me.NRTOPLBL.BackgroundStyle.Class = ""
        Me.NRTOPLBL.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NRTOPLBL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NRTOPLBL.Location = New System.Drawing.Point(39, 92)
        Me.NRTOPLBL.Name = "NRTOPLBL"
        Me.NRTOPLBL.Size = New System.Drawing.Size(137, 15)
        Me.NRTOPLBL.TabIndex = 2
        Me.NRTOPLBL.Text = "VERIFICA SODDISFATTA"
        '
        'LabelX1
        '
        Me.LabelX1.AutoSize = True
        '
        '
        '
        Me.LabelX1.BackgroundStyle.Class = ""
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Location = New System.Drawing.Point(12, 4)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(41, 15)
        Me.LabelX1.TabIndex = 2
        Me.LabelX1.Text = "M         :"
        '
        'M0dtopTB
        '
        '
        '
        '
        Me.M0dtopTB.Border.Class = "TextBoxBorder"
        Me.M0dtopTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.M0dtopTB.Enabled = False
        Me.M0dtopTB.Location = New System.Drawing.Point(62, 29)
        Me.M0dtopTB.Name = "M0dtopTB"
        Me.M0dtopTB.Size = New System.Drawing.Size(100, 20)
        Me.M0dtopTB.TabIndex = 1
        '
        'MsdtopTB
        '
        '
        '
        '
        Me.MsdtopTB.Border.Class = "TextBoxBorder"
        Me.MsdtopTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MsdtopTB.Enabled = False
        Me.MsdtopTB.Location = New System.Drawing.Point(62, 3)
        Me.MsdtopTB.Name = "MsdtopTB"
        Me.MsdtopTB.Size = New System.Drawing.Size(100, 20)
        Me.MsdtopTB.TabIndex = 0
        '
        'GroupPanel1
        '
        Me.GroupPanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel1.Controls.Add(Me.GroupPanel3)
        Me.GroupPanel1.Controls.Add(Me.GroupPanel2)
        Me.GroupPanel1.DrawTitleBox = False
        Me.GroupPanel1.Location = New System.Drawing.Point(12, 12)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(483, 163)
        '
        '
        '
        Me.GroupPanel1.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanel1.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanel1.Style.BackColorGradientAngle = 90
        Me.GroupPanel1.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderBottomWidth = 1
        Me.GroupPanel1.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel1.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderLeftWidth = 1
        Me.GroupPanel1.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderRightWidth = 1
        Me.GroupPanel1.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderTopWidth = 1
        Me.GroupPanel1.Style.Class = ""
        Me.GroupPanel1.Style.CornerDiameter = 4
        Me.GroupPanel1.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel1.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel1.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel1.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel1.StyleMouseDown.Class = ""
        Me.GroupPanel1.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel1.StyleMouseOver.Class = ""
        Me.GroupPanel1.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel1.TabIndex = 2
        Me.GroupPanel1.Text = "Pannello non rinforzato"
        '
        'GroupPanel3
        '
        Me.GroupPanel3.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel3.Controls.Add(Me.NRBASELBL)
        Me.GroupPanel3.Controls.Add(Me.LabelX13)
        Me.GroupPanel3.Controls.Add(Me.LabelX14)
        Me.GroupPanel3.Controls.Add(Me.LabelX15)
        Me.GroupPanel3.Controls.Add(Me.LabelX16)
        Me.GroupPanel3.Controls.Add(Me.LabelX17)
        Me.GroupPanel3.Controls.Add(Me.LabelX18)
        Me.GroupPanel3.Controls.Add(Me.LabelX19)
        Me.GroupPanel3.Controls.Add(Me.LabelX20)
        Me.GroupPanel3.Controls.Add(Me.LabelX21)
        Me.GroupPanel3.Controls.Add(Me.LabelX22)
        Me.GroupPanel3.Controls.Add(Me.LabelX23)
        Me.GroupPanel3.Controls.Add(Me.M0dbaseTB)
        Me.GroupPanel3.Controls.Add(Me.MsdbaseTB)
        Me.GroupPanel3.DrawTitleBox = False
        Me.GroupPanel3.Location = New System.Drawing.Point(242, 3)
        Me.GroupPanel3.Name = "GroupPanel3"
        Me.GroupPanel3.Size = New System.Drawing.Size(226, 135)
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
        '
        '
        '
        Me.GroupPanel3.StyleMouseDown.Class = ""
        Me.GroupPanel3.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel3.StyleMouseOver.Class = ""
        Me.GroupPanel3.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel3.TabIndex = 3
        Me.GroupPanel3.Text = "Alla base"
        '
        'NRBASELBL
        '
        Me.NRBASELBL.AutoSize = True
        '
        '
        '
        Me.NRBASELBL.BackgroundStyle.Class = ""
        Me.NRBASELBL.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NRBASELBL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NRBASELBL.Location = New System.Drawing.Point(23, 92)
        Me.NRBASELBL.Name = "NRBASELBL"
        Me.NRBASELBL.Size = New System.Drawing.Size(168, 15)
        Me.NRBASELBL.TabIndex = 2
        Me.NRBASELBL.Text = "VERIFICA  NON SODDISFATTA"
        '
        'LabelX13
        '
        Me.LabelX13.AutoSize = True
        '
        '
        '
        Me.LabelX13.BackgroundStyle.Class = ""
        Me.LabelX13.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX13.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX13.Location = New System.Drawing.Point(69, 74)
        Me.LabelX13.Name = "LabelX13"
        Me.LabelX13.Size = New System.Drawing.Size(31, 12)
        Me.LabelX13.TabIndex = 2
        Me.LabelX13.Text = "0d,base"
        '
        'LabelX14
        '
        Me.LabelX14.AutoSize = True
        '
        '
        '
        Me.LabelX14.BackgroundStyle.Class = ""
        Me.LabelX14.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX14.Location = New System.Drawing.Point(101, 67)
        Me.LabelX14.Name = "LabelX14"
        Me.LabelX14.Size = New System.Drawing.Size(9, 15)
        Me.LabelX14.TabIndex = 2
        Me.LabelX14.Text = "≥"
        '
        'LabelX15
        '
        Me.LabelX15.AutoSize = True
        '
        '
        '
        Me.LabelX15.BackgroundStyle.Class = ""
        Me.LabelX15.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX15.Location = New System.Drawing.Point(116, 67)
        Me.LabelX15.Name = "LabelX15"
        Me.LabelX15.Size = New System.Drawing.Size(12, 15)
        Me.LabelX15.TabIndex = 2
        Me.LabelX15.Text = "M"
        '
        'LabelX16
        '
        Me.LabelX16.AutoSize = True
        '
        '
        '
        Me.LabelX16.BackgroundStyle.Class = ""
        Me.LabelX16.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX16.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX16.Location = New System.Drawing.Point(128, 74)
        Me.LabelX16.Name = "LabelX16"
        Me.LabelX16.Size = New System.Drawing.Size(32, 12)
        Me.LabelX16.TabIndex = 2
        Me.LabelX16.Text = "Sd,base"
        '
        'LabelX17
        '
        Me.LabelX17.AutoSize = True
        '
        '
        '
        Me.LabelX17.BackgroundStyle.Class = ""
        Me.LabelX17.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX17.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX17.Location = New System.Drawing.Point(23, 37)
        Me.LabelX17.Name = "LabelX17"
        Me.LabelX17.Size = New System.Drawing.Size(31, 12)
        Me.LabelX17.TabIndex = 2
        Me.LabelX17.Text = "0d,base"
        '
        'LabelX18
        '
        Me.LabelX18.AutoSize = True
        '
        '
        '
        Me.LabelX18.BackgroundStyle.Class = ""
        Me.LabelX18.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX18.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX18.Location = New System.Drawing.Point(22, 11)
        Me.LabelX18.Name = "LabelX18"
        Me.LabelX18.Size = New System.Drawing.Size(32, 12)
        Me.LabelX18.TabIndex = 2
        Me.LabelX18.Text = "Sd,base"
        '
        'LabelX19
        '
        Me.LabelX19.AutoSize = True
        '
        '
        '
        Me.LabelX19.BackgroundStyle.Class = ""
        Me.LabelX19.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX19.Location = New System.Drawing.Point(168, 30)
        Me.LabelX19.Name = "LabelX19"
        Me.LabelX19.Size = New System.Drawing.Size(37, 15)
        Me.LabelX19.TabIndex = 2
        Me.LabelX19.Text = "kNm/m"
        '
        'LabelX20
        '
        Me.LabelX20.AutoSize = True
        '
        '
        '
        Me.LabelX20.BackgroundStyle.Class = ""
        Me.LabelX20.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX20.Location = New System.Drawing.Point(168, 4)
        Me.LabelX20.Name = "LabelX20"
        Me.LabelX20.Size = New System.Drawing.Size(37, 15)
        Me.LabelX20.TabIndex = 2
        Me.LabelX20.Text = "kNm/m"
        '
        'LabelX21
        '
        Me.LabelX21.AutoSize = True
        '
        '
        '
        Me.LabelX21.BackgroundStyle.Class = ""
        Me.LabelX21.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX21.Location = New System.Drawing.Point(58, 67)
        Me.LabelX21.Name = "LabelX21"
        Me.LabelX21.Size = New System.Drawing.Size(12, 15)
        Me.LabelX21.TabIndex = 2
        Me.LabelX21.Text = "M"
        '
        'LabelX22
        '
        Me.LabelX22.AutoSize = True
        '
        '
        '
        Me.LabelX22.BackgroundStyle.Class = ""
        Me.LabelX22.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX22.Location = New System.Drawing.Point(12, 30)
        Me.LabelX22.Name = "LabelX22"
        Me.LabelX22.Size = New System.Drawing.Size(47, 15)
        Me.LabelX22.TabIndex = 2
        Me.LabelX22.Text = "M           :"
        '
        'LabelX23
        '
        Me.LabelX23.AutoSize = True
        '
        '
        '
        Me.LabelX23.BackgroundStyle.Class = ""
        Me.LabelX23.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX23.Location = New System.Drawing.Point(12, 4)
        Me.LabelX23.Name = "LabelX23"
        Me.LabelX23.Size = New System.Drawing.Size(47, 15)
        Me.LabelX23.TabIndex = 2
        Me.LabelX23.Text = "M           :"
        '
        'M0dbaseTB
        '
        '
        '
        '
        Me.M0dbaseTB.Border.Class = "TextBoxBorder"
        Me.M0dbaseTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.M0dbaseTB.Enabled = False
        Me.M0dbaseTB.Location = New System.Drawing.Point(68, 29)
        Me.M0dbaseTB.Name = "M0dbaseTB"
        Me.M0dbaseTB.Size = New System.Drawing.Size(89, 20)
        Me.M0dbaseTB.TabIndex = 1
        '
        'MsdbaseTB
        '
        '
        '
        '
        Me.MsdbaseTB.Border.Class = "TextBoxBorder"
        Me.MsdbaseTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MsdbaseTB.Enabled = False
        Me.MsdbaseTB.Location = New System.Drawing.Point(68, 3)
        Me.MsdbaseTB.Name = "MsdbaseTB"
        Me.MsdbaseTB.Size = New System.Drawing.Size(89, 20)
        Me.MsdbaseTB.TabIndex = 0
        '
        'GroupPanel2
        '
        Me.GroupPanel2.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel2.Controls.Add(Me.NRTOPLBL)
        Me.GroupPanel2.Controls.Add(Me.LabelX10)
        Me.GroupPanel2.Controls.Add(Me.LabelX11)
        Me.GroupPanel2.Controls.Add(Me.LabelX7)
        Me.GroupPanel2.Controls.Add(Me.LabelX8)
        Me.GroupPanel2.Controls.Add(Me.LabelX6)
        Me.GroupPanel2.Controls.Add(Me.LabelX2)
        Me.GroupPanel2.Controls.Add(Me.LabelX4)
        Me.GroupPanel2.Controls.Add(Me.LabelX3)
        Me.GroupPanel2.Controls.Add(Me.LabelX9)
        Me.GroupPanel2.Controls.Add(Me.LabelX5)
        Me.GroupPanel2.Controls.Add(Me.LabelX1)
        Me.GroupPanel2.Controls.Add(Me.M0dtopTB)
        Me.GroupPanel2.Controls.Add(Me.MsdtopTB)
        Me.GroupPanel2.DrawTitleBox = False
        Me.GroupPanel2.Location = New System.Drawing.Point(10, 3)
        Me.GroupPanel2.Name = "GroupPanel2"
        Me.GroupPanel2.Size = New System.Drawing.Size(226, 135)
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
        '
        '
        '
        Me.GroupPanel2.StyleMouseDown.Class = ""
        Me.GroupPanel2.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel2.StyleMouseOver.Class = ""
        Me.GroupPanel2.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel2.TabIndex = 3
        Me.GroupPanel2.Text = "In sommità"
        '
        'LabelX10
        '
        Me.LabelX10.AutoSize = True
        '
        '
        '
        Me.LabelX10.BackgroundStyle.Class = ""
        Me.LabelX10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX10.Location = New System.Drawing.Point(73, 74)
        Me.LabelX10.Name = "LabelX10"
        Me.LabelX10.Size = New System.Drawing.Size(25, 12)
        Me.LabelX10.TabIndex = 2
        Me.LabelX10.Text = "0d,top"
        '
        'LabelX11
        '
        Me.LabelX11.AutoSize = True
        '
        '
        '
        Me.LabelX11.BackgroundStyle.Class = ""
        Me.LabelX11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX11.Location = New System.Drawing.Point(101, 67)
        Me.LabelX11.Name = "LabelX11"
        Me.LabelX11.Size = New System.Drawing.Size(9, 15)
        Me.LabelX11.TabIndex = 2
        Me.LabelX11.Text = "≥"
        '
        'LabelX7
        '
        Me.LabelX7.AutoSize = True
        '
        '
        '
        Me.LabelX7.BackgroundStyle.Class = ""
        Me.LabelX7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX7.Location = New System.Drawing.Point(116, 67)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(12, 15)
        Me.LabelX7.TabIndex = 2
        Me.LabelX7.Text = "M"
        '
        'LabelX8
        '
        Me.LabelX8.AutoSize = True
        '
        '
        '
        Me.LabelX8.BackgroundStyle.Class = ""
        Me.LabelX8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX8.Location = New System.Drawing.Point(128, 74)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(26, 12)
        Me.LabelX8.TabIndex = 2
        Me.LabelX8.Text = "Sd,top"
        '
        'LabelX6
        '
        Me.LabelX6.AutoSize = True
        '
        '
        '
        Me.LabelX6.BackgroundStyle.Class = ""
        Me.LabelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX6.Location = New System.Drawing.Point(23, 37)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(25, 12)
        Me.LabelX6.TabIndex = 2
        Me.LabelX6.Text = "0d,top"
        '
        'LabelX9
        '
        Me.LabelX9.AutoSize = True
        '
        '
        '
        Me.LabelX9.BackgroundStyle.Class = ""
        Me.LabelX9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX9.Location = New System.Drawing.Point(62, 67)
        Me.LabelX9.Name = "LabelX9"
        Me.LabelX9.Size = New System.Drawing.Size(12, 15)
        Me.LabelX9.TabIndex = 2
        Me.LabelX9.Text = "M"
        '
        'LabelX5
        '
        Me.LabelX5.AutoSize = True
        '
        '
        '
        Me.LabelX5.BackgroundStyle.Class = ""
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX5.Location = New System.Drawing.Point(12, 30)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(41, 15)
        Me.LabelX5.TabIndex = 2
        Me.LabelX5.Text = "M         :"
        '
        'GroupPanel4
        '
        Me.GroupPanel4.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel4.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel4.Controls.Add(Me.GroupPanel8)
        Me.GroupPanel4.Controls.Add(Me.GroupPanel7)
        Me.GroupPanel4.DrawTitleBox = False
        Me.GroupPanel4.Location = New System.Drawing.Point(12, 181)
        Me.GroupPanel4.Name = "GroupPanel4"
        Me.GroupPanel4.Size = New System.Drawing.Size(483, 357)
        '
        '
        '
        Me.GroupPanel4.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanel4.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanel4.Style.BackColorGradientAngle = 90
        Me.GroupPanel4.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel4.Style.BorderBottomWidth = 1
        Me.GroupPanel4.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel4.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel4.Style.BorderLeftWidth = 1
        Me.GroupPanel4.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel4.Style.BorderRightWidth = 1
        Me.GroupPanel4.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel4.Style.BorderTopWidth = 1
        Me.GroupPanel4.Style.Class = ""
        Me.GroupPanel4.Style.CornerDiameter = 4
        Me.GroupPanel4.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel4.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel4.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel4.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel4.StyleMouseDown.Class = ""
        Me.GroupPanel4.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel4.StyleMouseOver.Class = ""
        Me.GroupPanel4.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel4.TabIndex = 2
        Me.GroupPanel4.Text = "Pannello rinforzato"
        '
        'GroupPanel5
        '
        Me.GroupPanel5.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel5.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel5.Controls.Add(Me.RBASELBL)
        Me.GroupPanel5.Controls.Add(Me.LabelX25)
        Me.GroupPanel5.Controls.Add(Me.LabelX26)
        Me.GroupPanel5.Controls.Add(Me.LabelX27)
        Me.GroupPanel5.Controls.Add(Me.LabelX28)
        Me.GroupPanel5.Controls.Add(Me.LabelX29)
        Me.GroupPanel5.Controls.Add(Me.LabelX30)
        Me.GroupPanel5.Controls.Add(Me.LabelX31)
        Me.GroupPanel5.Controls.Add(Me.LabelX32)
        Me.GroupPanel5.Controls.Add(Me.LabelX33)
        Me.GroupPanel5.Controls.Add(Me.LabelX34)
        Me.GroupPanel5.Controls.Add(Me.LabelX35)
        Me.GroupPanel5.Controls.Add(Me.MRdBaseTB)
        Me.GroupPanel5.Controls.Add(Me.Msd2BaseTB)
        Me.GroupPanel5.DrawTitleBox = False
        Me.GroupPanel5.Location = New System.Drawing.Point(235, 3)
        Me.GroupPanel5.Name = "GroupPanel5"
        Me.GroupPanel5.Size = New System.Drawing.Size(226, 135)
        '
        '
        '
        Me.GroupPanel5.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanel5.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanel5.Style.BackColorGradientAngle = 90
        Me.GroupPanel5.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel5.Style.BorderBottomWidth = 1
        Me.GroupPanel5.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel5.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel5.Style.BorderLeftWidth = 1
        Me.GroupPanel5.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel5.Style.BorderRightWidth = 1
        Me.GroupPanel5.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel5.Style.BorderTopWidth = 1
        Me.GroupPanel5.Style.Class = ""
        Me.GroupPanel5.Style.CornerDiameter = 4
        Me.GroupPanel5.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel5.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel5.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel5.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel5.StyleMouseDown.Class = ""
        Me.GroupPanel5.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel5.StyleMouseOver.Class = ""
        Me.GroupPanel5.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel5.TabIndex = 3
        Me.GroupPanel5.Text = "Alla base"
        '
        'RBASELBL
        '
        Me.RBASELBL.AutoSize = True
        '
        '
        '
        Me.RBASELBL.BackgroundStyle.Class = ""
        Me.RBASELBL.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RBASELBL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBASELBL.Location = New System.Drawing.Point(23, 92)
        Me.RBASELBL.Name = "RBASELBL"
        Me.RBASELBL.Size = New System.Drawing.Size(168, 15)
        Me.RBASELBL.TabIndex = 2
        Me.RBASELBL.Text = "VERIFICA  NON SODDISFATTA"
        '
        'LabelX25
        '
        Me.LabelX25.AutoSize = True
        '
        '
        '
        Me.LabelX25.BackgroundStyle.Class = ""
        Me.LabelX25.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX25.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX25.Location = New System.Drawing.Point(69, 74)
        Me.LabelX25.Name = "LabelX25"
        Me.LabelX25.Size = New System.Drawing.Size(32, 12)
        Me.LabelX25.TabIndex = 2
        Me.LabelX25.Text = "Rd,base"
        '
        'LabelX26
        '
        Me.LabelX26.AutoSize = True
        '
        '
        '
        Me.LabelX26.BackgroundStyle.Class = ""
        Me.LabelX26.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX26.Location = New System.Drawing.Point(101, 67)
        Me.LabelX26.Name = "LabelX26"
        Me.LabelX26.Size = New System.Drawing.Size(9, 15)
        Me.LabelX26.TabIndex = 2
        Me.LabelX26.Text = "≥"
        '
        'LabelX27
        '
        Me.LabelX27.AutoSize = True
        '
        '
        '
        Me.LabelX27.BackgroundStyle.Class = ""
        Me.LabelX27.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX27.Location = New System.Drawing.Point(116, 67)
        Me.LabelX27.Name = "LabelX27"
        Me.LabelX27.Size = New System.Drawing.Size(12, 15)
        Me.LabelX27.TabIndex = 2
        Me.LabelX27.Text = "M"
        '
        'LabelX28
        '
        Me.LabelX28.AutoSize = True
        '
        '
        '
        Me.LabelX28.BackgroundStyle.Class = ""
        Me.LabelX28.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX28.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX28.Location = New System.Drawing.Point(128, 74)
        Me.LabelX28.Name = "LabelX28"
        Me.LabelX28.Size = New System.Drawing.Size(32, 12)
        Me.LabelX28.TabIndex = 2
        Me.LabelX28.Text = "Sd,base"
        '
        'LabelX29
        '
        Me.LabelX29.AutoSize = True
        '
        '
        '
        Me.LabelX29.BackgroundStyle.Class = ""
        Me.LabelX29.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX29.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX29.Location = New System.Drawing.Point(23, 37)
        Me.LabelX29.Name = "LabelX29"
        Me.LabelX29.Size = New System.Drawing.Size(32, 12)
        Me.LabelX29.TabIndex = 2
        Me.LabelX29.Text = "Rd,base"
        '
        'LabelX30
        '
        Me.LabelX30.AutoSize = True
        '
        '
        '
        Me.LabelX30.BackgroundStyle.Class = ""
        Me.LabelX30.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX30.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX30.Location = New System.Drawing.Point(22, 11)
        Me.LabelX30.Name = "LabelX30"
        Me.LabelX30.Size = New System.Drawing.Size(32, 12)
        Me.LabelX30.TabIndex = 2
        Me.LabelX30.Text = "Sd,base"
        '
        'LabelX31
        '
        Me.LabelX31.AutoSize = True
        '
        '
        '
        Me.LabelX31.BackgroundStyle.Class = ""
        Me.LabelX31.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX31.Location = New System.Drawing.Point(168, 30)
        Me.LabelX31.Name = "LabelX31"
        Me.LabelX31.Size = New System.Drawing.Size(37, 15)
        Me.LabelX31.TabIndex = 2
        Me.LabelX31.Text = "kNm/m"
        '
        'LabelX32
        '
        Me.LabelX32.AutoSize = True
        '
        '
        '
        Me.LabelX32.BackgroundStyle.Class = ""
        Me.LabelX32.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX32.Location = New System.Drawing.Point(168, 4)
        Me.LabelX32.Name = "LabelX32"
        Me.LabelX32.Size = New System.Drawing.Size(37, 15)
        Me.LabelX32.TabIndex = 2
        Me.LabelX32.Text = "kNm/m"
        '
        'LabelX33
        '
        Me.LabelX33.AutoSize = True
        '
        '
        '
        Me.LabelX33.BackgroundStyle.Class = ""
        Me.LabelX33.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX33.Location = New System.Drawing.Point(58, 67)
        Me.LabelX33.Name = "LabelX33"
        Me.LabelX33.Size = New System.Drawing.Size(12, 15)
        Me.LabelX33.TabIndex = 2
        Me.LabelX33.Text = "M"
        '
        'LabelX34
        '
        Me.LabelX34.AutoSize = True
        '
        '
        '
        Me.LabelX34.BackgroundStyle.Class = ""
        Me.LabelX34.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX34.Location = New System.Drawing.Point(12, 30)
        Me.LabelX34.Name = "LabelX34"
        Me.LabelX34.Size = New System.Drawing.Size(47, 15)
        Me.LabelX34.TabIndex = 2
        Me.LabelX34.Text = "M           :"
        '
        'LabelX35
        '
        Me.LabelX35.AutoSize = True
        '
        '
        '
        Me.LabelX35.BackgroundStyle.Class = ""
        Me.LabelX35.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX35.Location = New System.Drawing.Point(12, 4)
        Me.LabelX35.Name = "LabelX35"
        Me.LabelX35.Size = New System.Drawing.Size(47, 15)
        Me.LabelX35.TabIndex = 2
        Me.LabelX35.Text = "M           :"
        '
        'MRdBaseTB
        '
        '
        '
        '
        Me.MRdBaseTB.Border.Class = "TextBoxBorder"
        Me.MRdBaseTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MRdBaseTB.Enabled = False
        Me.MRdBaseTB.Location = New System.Drawing.Point(68, 29)
        Me.MRdBaseTB.Name = "MRdBaseTB"
        Me.MRdBaseTB.Size = New System.Drawing.Size(89, 20)
        Me.MRdBaseTB.TabIndex = 1
        '
        'Msd2BaseTB
        '
        '
        '
        '
        Me.Msd2BaseTB.Border.Class = "TextBoxBorder"
        Me.Msd2BaseTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Msd2BaseTB.Enabled = False
        Me.Msd2BaseTB.Location = New System.Drawing.Point(68, 3)
        Me.Msd2BaseTB.Name = "Msd2BaseTB"
        Me.Msd2BaseTB.Size = New System.Drawing.Size(89, 20)
        Me.Msd2BaseTB.TabIndex = 0
        '
        'GroupPanel6
        '
        Me.GroupPanel6.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel6.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel6.Controls.Add(Me.RTOPLBL)
        Me.GroupPanel6.Controls.Add(Me.LabelX37)
        Me.GroupPanel6.Controls.Add(Me.LabelX38)
        Me.GroupPanel6.Controls.Add(Me.LabelX39)
        Me.GroupPanel6.Controls.Add(Me.LabelX40)
        Me.GroupPanel6.Controls.Add(Me.LabelX41)
        Me.GroupPanel6.Controls.Add(Me.LabelX42)
        Me.GroupPanel6.Controls.Add(Me.LabelX43)
        Me.GroupPanel6.Controls.Add(Me.LabelX44)
        Me.GroupPanel6.Controls.Add(Me.LabelX45)
        Me.GroupPanel6.Controls.Add(Me.LabelX46)
        Me.GroupPanel6.Controls.Add(Me.LabelX47)
        Me.GroupPanel6.Controls.Add(Me.MrdTopTB)
        Me.GroupPanel6.Controls.Add(Me.Msd2topTB)
        Me.GroupPanel6.DrawTitleBox = False
        Me.GroupPanel6.Location = New System.Drawing.Point(3, 3)
        Me.GroupPanel6.Name = "GroupPanel6"
        Me.GroupPanel6.Size = New System.Drawing.Size(226, 135)
        '
        '
        '
        Me.GroupPanel6.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanel6.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanel6.Style.BackColorGradientAngle = 90
        Me.GroupPanel6.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel6.Style.BorderBottomWidth = 1
        Me.GroupPanel6.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel6.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel6.Style.BorderLeftWidth = 1
        Me.GroupPanel6.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel6.Style.BorderRightWidth = 1
        Me.GroupPanel6.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel6.Style.BorderTopWidth = 1
        Me.GroupPanel6.Style.Class = ""
        Me.GroupPanel6.Style.CornerDiameter = 4
        Me.GroupPanel6.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel6.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel6.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel6.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel6.StyleMouseDown.Class = ""
        Me.GroupPanel6.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel6.StyleMouseOver.Class = ""
        Me.GroupPanel6.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel6.TabIndex = 3
        Me.GroupPanel6.Text = "In sommità"
        '
        'RTOPLBL
        '
        Me.RTOPLBL.AutoSize = True
        '
        '
        '
        Me.RTOPLBL.BackgroundStyle.Class = ""
        Me.RTOPLBL.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RTOPLBL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RTOPLBL.Location = New System.Drawing.Point(23, 92)
        Me.RTOPLBL.Name = "RTOPLBL"
        Me.RTOPLBL.Size = New System.Drawing.Size(168, 15)
        Me.RTOPLBL.TabIndex = 2
        Me.RTOPLBL.Text = "VERIFICA  NON SODDISFATTA"
        '
        'LabelX37
        '
        Me.LabelX37.AutoSize = True
        '
        '
        '
        Me.LabelX37.BackgroundStyle.Class = ""
        Me.LabelX37.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX37.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX37.Location = New System.Drawing.Point(73, 74)
        Me.LabelX37.Name = "LabelX37"
        Me.LabelX37.Size = New System.Drawing.Size(26, 12)
        Me.LabelX37.TabIndex = 2
        Me.LabelX37.Text = "Rd,top"
        '
        'LabelX38
        '
        Me.LabelX38.AutoSize = True
        '
        '
        '
        Me.LabelX38.BackgroundStyle.Class = ""
        Me.LabelX38.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX38.Location = New System.Drawing.Point(101, 67)
        Me.LabelX38.Name = "LabelX38"
        Me.LabelX38.Size = New System.Drawing.Size(9, 15)
        Me.LabelX38.TabIndex = 2
        Me.LabelX38.Text = "≥"
        '
        'LabelX39
        '
        Me.LabelX39.AutoSize = True
        '
        '
        '
        Me.LabelX39.BackgroundStyle.Class = ""
        Me.LabelX39.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX39.Location = New System.Drawing.Point(116, 67)
        Me.LabelX39.Name = "LabelX39"
        Me.LabelX39.Size = New System.Drawing.Size(12, 15)
        Me.LabelX39.TabIndex = 2
        Me.LabelX39.Text = "M"
        '
        'LabelX40
        '
        Me.LabelX40.AutoSize = True
        '
        '
        '
        Me.LabelX40.BackgroundStyle.Class = ""
        Me.LabelX40.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX40.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX40.Location = New System.Drawing.Point(128, 74)
        Me.LabelX40.Name = "LabelX40"
        Me.LabelX40.Size = New System.Drawing.Size(26, 12)
        Me.LabelX40.TabIndex = 2
        Me.LabelX40.Text = "Sd,top"
        '
        'LabelX41
        '
        Me.LabelX41.AutoSize = True
        '
        '
        '
        Me.LabelX41.BackgroundStyle.Class = ""
        Me.LabelX41.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX41.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX41.Location = New System.Drawing.Point(23, 37)
        Me.LabelX41.Name = "LabelX41"
        Me.LabelX41.Size = New System.Drawing.Size(26, 12)
        Me.LabelX41.TabIndex = 2
        Me.LabelX41.Text = "Rd,top"
        '
        'LabelX42
        '
        Me.LabelX42.AutoSize = True
        '
        '
        '
        Me.LabelX42.BackgroundStyle.Class = ""
        Me.LabelX42.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX42.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX42.Location = New System.Drawing.Point(22, 11)
        Me.LabelX42.Name = "LabelX42"
        Me.LabelX42.Size = New System.Drawing.Size(26, 12)
        Me.LabelX42.TabIndex = 2
        Me.LabelX42.Text = "Sd,top"
        '
        'LabelX43
        '
        Me.LabelX43.AutoSize = True
        '
        '
        '
        Me.LabelX43.BackgroundStyle.Class = ""
        Me.LabelX43.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX43.Location = New System.Drawing.Point(168, 30)
        Me.LabelX43.Name = "LabelX43"
        Me.LabelX43.Size = New System.Drawing.Size(37, 15)
        Me.LabelX43.TabIndex = 2
        Me.LabelX43.Text = "kNm/m"
        '
        'LabelX44
        '
        Me.LabelX44.AutoSize = True
        '
        '
        '
        Me.LabelX44.BackgroundStyle.Class = ""
        Me.LabelX44.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX44.Location = New System.Drawing.Point(168, 4)
        Me.LabelX44.Name = "LabelX44"
        Me.LabelX44.Size = New System.Drawing.Size(37, 15)
        Me.LabelX44.TabIndex = 2
        Me.LabelX44.Text = "kNm/m"
        '
        'LabelX45
        '
        Me.LabelX45.AutoSize = True
        '
        '
        '
        Me.LabelX45.BackgroundStyle.Class = ""
        Me.LabelX45.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX45.Location = New System.Drawing.Point(62, 67)
        Me.LabelX45.Name = "LabelX45"
        Me.LabelX45.Size = New System.Drawing.Size(12, 15)
        Me.LabelX45.TabIndex = 2
        Me.LabelX45.Text = "M"
        '
        'LabelX46
        '
        Me.LabelX46.AutoSize = True
        '
        '
        '
        Me.LabelX46.BackgroundStyle.Class = ""
        Me.LabelX46.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX46.Location = New System.Drawing.Point(12, 30)
        Me.LabelX46.Name = "LabelX46"
        Me.LabelX46.Size = New System.Drawing.Size(41, 15)
        Me.LabelX46.TabIndex = 2
        Me.LabelX46.Text = "M         :"
        '
        'LabelX47
        '
        Me.LabelX47.AutoSize = True
        '
        '
        '
        Me.LabelX47.BackgroundStyle.Class = ""
        Me.LabelX47.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX47.Location = New System.Drawing.Point(12, 4)
        Me.LabelX47.Name = "LabelX47"
        Me.LabelX47.Size = New System.Drawing.Size(41, 15)
        Me.LabelX47.TabIndex = 2
        Me.LabelX47.Text = "M         :"
        '
        'MrdTopTB
        '
        '
        '
        '
        Me.MrdTopTB.Border.Class = "TextBoxBorder"
        Me.MrdTopTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MrdTopTB.Enabled = False
        Me.MrdTopTB.Location = New System.Drawing.Point(62, 29)
        Me.MrdTopTB.Name = "MrdTopTB"
        Me.MrdTopTB.Size = New System.Drawing.Size(100, 20)
        Me.MrdTopTB.TabIndex = 1
        '
        'Msd2topTB
        '
        '
        '
        '
        Me.Msd2topTB.Border.Class = "TextBoxBorder"
        Me.Msd2topTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Msd2topTB.Enabled = False
        Me.Msd2topTB.Location = New System.Drawing.Point(62, 3)
        Me.Msd2topTB.Name = "Msd2topTB"
        Me.Msd2topTB.Size = New System.Drawing.Size(100, 20)
        Me.Msd2topTB.TabIndex = 0
        '
        'GroupPanel7
        '
        Me.GroupPanel7.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel7.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel7.Controls.Add(Me.GroupPanel5)
        Me.GroupPanel7.Controls.Add(Me.GroupPanel6)
        Me.GroupPanel7.DrawTitleBox = False
        Me.GroupPanel7.Location = New System.Drawing.Point(3, 3)
        Me.GroupPanel7.Name = "GroupPanel7"
        Me.GroupPanel7.Size = New System.Drawing.Size(470, 162)
        '
        '
        '
        Me.GroupPanel7.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanel7.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanel7.Style.BackColorGradientAngle = 90
        Me.GroupPanel7.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel7.Style.BorderBottomWidth = 1
        Me.GroupPanel7.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel7.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel7.Style.BorderLeftWidth = 1
        Me.GroupPanel7.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel7.Style.BorderRightWidth = 1
        Me.GroupPanel7.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel7.Style.BorderTopWidth = 1
        Me.GroupPanel7.Style.Class = ""
        Me.GroupPanel7.Style.CornerDiameter = 4
        Me.GroupPanel7.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel7.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel7.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel7.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel7.StyleMouseDown.Class = ""
        Me.GroupPanel7.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel7.StyleMouseOver.Class = ""
        Me.GroupPanel7.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel7.TabIndex = 2
        Me.GroupPanel7.Text = "Pressoflessione"
        '
        'GroupPanel8
        '
        Me.GroupPanel8.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel8.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel8.Controls.Add(Me.GroupPanel9)
        Me.GroupPanel8.Controls.Add(Me.GroupPanel10)
        Me.GroupPanel8.DrawTitleBox = False
        Me.GroupPanel8.Location = New System.Drawing.Point(3, 171)
        Me.GroupPanel8.Name = "GroupPanel8"
        Me.GroupPanel8.Size = New System.Drawing.Size(470, 162)
        '
        '
        '
        Me.GroupPanel8.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanel8.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanel8.Style.BackColorGradientAngle = 90
        Me.GroupPanel8.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel8.Style.BorderBottomWidth = 1
        Me.GroupPanel8.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel8.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel8.Style.BorderLeftWidth = 1
        Me.GroupPanel8.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel8.Style.BorderRightWidth = 1
        Me.GroupPanel8.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel8.Style.BorderTopWidth = 1
        Me.GroupPanel8.Style.Class = ""
        Me.GroupPanel8.Style.CornerDiameter = 4
        Me.GroupPanel8.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel8.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel8.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel8.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel8.StyleMouseDown.Class = ""
        Me.GroupPanel8.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel8.StyleMouseOver.Class = ""
        Me.GroupPanel8.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel8.TabIndex = 2
        Me.GroupPanel8.Text = "Taglio"
        '
        'GroupPanel9
        '
        Me.GroupPanel9.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel9.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel9.Controls.Add(Me.VRBASELBL)
        Me.GroupPanel9.Controls.Add(Me.LabelX49)
        Me.GroupPanel9.Controls.Add(Me.LabelX50)
        Me.GroupPanel9.Controls.Add(Me.LabelX51)
        Me.GroupPanel9.Controls.Add(Me.LabelX52)
        Me.GroupPanel9.Controls.Add(Me.LabelX53)
        Me.GroupPanel9.Controls.Add(Me.LabelX54)
        Me.GroupPanel9.Controls.Add(Me.LabelX55)
        Me.GroupPanel9.Controls.Add(Me.LabelX56)
        Me.GroupPanel9.Controls.Add(Me.LabelX57)
        Me.GroupPanel9.Controls.Add(Me.LabelX58)
        Me.GroupPanel9.Controls.Add(Me.LabelX59)
        Me.GroupPanel9.Controls.Add(Me.VrdmbaseTB)
        Me.GroupPanel9.Controls.Add(Me.Vsd2TB)
        Me.GroupPanel9.DrawTitleBox = False
        Me.GroupPanel9.Location = New System.Drawing.Point(235, 3)
        Me.GroupPanel9.Name = "GroupPanel9"
        Me.GroupPanel9.Size = New System.Drawing.Size(226, 135)
        '
        '
        '
        Me.GroupPanel9.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanel9.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanel9.Style.BackColorGradientAngle = 90
        Me.GroupPanel9.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel9.Style.BorderBottomWidth = 1
        Me.GroupPanel9.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel9.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel9.Style.BorderLeftWidth = 1
        Me.GroupPanel9.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel9.Style.BorderRightWidth = 1
        Me.GroupPanel9.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel9.Style.BorderTopWidth = 1
        Me.GroupPanel9.Style.Class = ""
        Me.GroupPanel9.Style.CornerDiameter = 4
        Me.GroupPanel9.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel9.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel9.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel9.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel9.StyleMouseDown.Class = ""
        Me.GroupPanel9.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel9.StyleMouseOver.Class = ""
        Me.GroupPanel9.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel9.TabIndex = 3
        Me.GroupPanel9.Text = "Alla base"
        '
        'VRBASELBL
        '
        Me.VRBASELBL.AutoSize = True
        '
        '
        '
        Me.VRBASELBL.BackgroundStyle.Class = ""
        Me.VRBASELBL.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.VRBASELBL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VRBASELBL.Location = New System.Drawing.Point(23, 92)
        Me.VRBASELBL.Name = "VRBASELBL"
        Me.VRBASELBL.Size = New System.Drawing.Size(168, 15)
        Me.VRBASELBL.TabIndex = 2
        Me.VRBASELBL.Text = "VERIFICA  NON SODDISFATTA"
        '
        'LabelX49
        '
        Me.LabelX49.AutoSize = True
        '
        '
        '
        Me.LabelX49.BackgroundStyle.Class = ""
        Me.LabelX49.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX49.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX49.Location = New System.Drawing.Point(59, 74)
        Me.LabelX49.Name = "LabelX49"
        Me.LabelX49.Size = New System.Drawing.Size(39, 12)
        Me.LabelX49.TabIndex = 2
        Me.LabelX49.Text = "Rdm,base"
        '
        'LabelX50
        '
        Me.LabelX50.AutoSize = True
        '
        '
        '
        Me.LabelX50.BackgroundStyle.Class = ""
        Me.LabelX50.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX50.Location = New System.Drawing.Point(101, 67)
        Me.LabelX50.Name = "LabelX50"
        Me.LabelX50.Size = New System.Drawing.Size(9, 15)
        Me.LabelX50.TabIndex = 2
        Me.LabelX50.Text = "≥"
        '
        'LabelX51
        '
        Me.LabelX51.AutoSize = True
        '
        '
        '
        Me.LabelX51.BackgroundStyle.Class = ""
        Me.LabelX51.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX51.Location = New System.Drawing.Point(116, 67)
        Me.LabelX51.Name = "LabelX51"
        Me.LabelX51.Size = New System.Drawing.Size(10, 15)
        Me.LabelX51.TabIndex = 2
        Me.LabelX51.Text = "V"
        '
        'LabelX52
        '
        Me.LabelX52.AutoSize = True
        '
        '
        '
        Me.LabelX52.BackgroundStyle.Class = ""
        Me.LabelX52.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX52.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX52.Location = New System.Drawing.Point(126, 74)
        Me.LabelX52.Name = "LabelX52"
        Me.LabelX52.Size = New System.Drawing.Size(32, 12)
        Me.LabelX52.TabIndex = 2
        Me.LabelX52.Text = "Sd,base"
        '
        'LabelX53
        '
        Me.LabelX53.AutoSize = True
        '
        '
        '
        Me.LabelX53.BackgroundStyle.Class = ""
        Me.LabelX53.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX53.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX53.Location = New System.Drawing.Point(14, 37)
        Me.LabelX53.Name = "LabelX53"
        Me.LabelX53.Size = New System.Drawing.Size(39, 12)
        Me.LabelX53.TabIndex = 2
        Me.LabelX53.Text = "Rdm,base"
        '
        'LabelX54
        '
        Me.LabelX54.AutoSize = True
        '
        '
        '
        Me.LabelX54.BackgroundStyle.Class = ""
        Me.LabelX54.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX54.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX54.Location = New System.Drawing.Point(20, 11)
        Me.LabelX54.Name = "LabelX54"
        Me.LabelX54.Size = New System.Drawing.Size(32, 12)
        Me.LabelX54.TabIndex = 2
        Me.LabelX54.Text = "Sd,base"
        '
        'LabelX55
        '
        Me.LabelX55.AutoSize = True
        '
        '
        '
        Me.LabelX55.BackgroundStyle.Class = ""
        Me.LabelX55.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX55.Location = New System.Drawing.Point(168, 30)
        Me.LabelX55.Name = "LabelX55"
        Me.LabelX55.Size = New System.Drawing.Size(37, 15)
        Me.LabelX55.TabIndex = 2
        Me.LabelX55.Text = "kNm/m"
        '
        'LabelX56
        '
        Me.LabelX56.AutoSize = True
        '
        '
        '
        Me.LabelX56.BackgroundStyle.Class = ""
        Me.LabelX56.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX56.Location = New System.Drawing.Point(168, 4)
        Me.LabelX56.Name = "LabelX56"
        Me.LabelX56.Size = New System.Drawing.Size(37, 15)
        Me.LabelX56.TabIndex = 2
        Me.LabelX56.Text = "kNm/m"
        '
        'LabelX57
        '
        Me.LabelX57.AutoSize = True
        '
        '
        '
        Me.LabelX57.BackgroundStyle.Class = ""
        Me.LabelX57.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX57.Location = New System.Drawing.Point(51, 67)
        Me.LabelX57.Name = "LabelX57"
        Me.LabelX57.Size = New System.Drawing.Size(10, 15)
        Me.LabelX57.TabIndex = 2
        Me.LabelX57.Text = "V"
        '
        'LabelX58
        '
        Me.LabelX58.AutoSize = True
        '
        '
        '
        Me.LabelX58.BackgroundStyle.Class = ""
        Me.LabelX58.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX58.Location = New System.Drawing.Point(7, 30)
        Me.LabelX58.Name = "LabelX58"
        Me.LabelX58.Size = New System.Drawing.Size(51, 15)
        Me.LabelX58.TabIndex = 2
        Me.LabelX58.Text = "V             :"
        '
        'LabelX59
        '
        Me.LabelX59.AutoSize = True
        '
        '
        '
        Me.LabelX59.BackgroundStyle.Class = ""
        Me.LabelX59.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX59.Location = New System.Drawing.Point(12, 4)
        Me.LabelX59.Name = "LabelX59"
        Me.LabelX59.Size = New System.Drawing.Size(45, 15)
        Me.LabelX59.TabIndex = 2
        Me.LabelX59.Text = "V           :"
        '
        'VrdmbaseTB
        '
        '
        '
        '
        Me.VrdmbaseTB.Border.Class = "TextBoxBorder"
        Me.VrdmbaseTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.VrdmbaseTB.Enabled = False
        Me.VrdmbaseTB.Location = New System.Drawing.Point(68, 29)
        Me.VrdmbaseTB.Name = "VrdmbaseTB"
        Me.VrdmbaseTB.Size = New System.Drawing.Size(89, 20)
        Me.VrdmbaseTB.TabIndex = 1
        '
        'Vsd2TB
        '
        '
        '
        '
        Me.Vsd2TB.Border.Class = "TextBoxBorder"
        Me.Vsd2TB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Vsd2TB.Enabled = False
        Me.Vsd2TB.Location = New System.Drawing.Point(68, 3)
        Me.Vsd2TB.Name = "Vsd2TB"
        Me.Vsd2TB.Size = New System.Drawing.Size(89, 20)
        Me.Vsd2TB.TabIndex = 0
        '
        'GroupPanel10
        '
        Me.GroupPanel10.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel10.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel10.Controls.Add(Me.VRTOPLBL)
        Me.GroupPanel10.Controls.Add(Me.LabelX61)
        Me.GroupPanel10.Controls.Add(Me.LabelX62)
        Me.GroupPanel10.Controls.Add(Me.LabelX63)
        Me.GroupPanel10.Controls.Add(Me.LabelX64)
        Me.GroupPanel10.Controls.Add(Me.LabelX65)
        Me.GroupPanel10.Controls.Add(Me.LabelX66)
        Me.GroupPanel10.Controls.Add(Me.LabelX67)
        Me.GroupPanel10.Controls.Add(Me.LabelX68)
        Me.GroupPanel10.Controls.Add(Me.LabelX69)
        Me.GroupPanel10.Controls.Add(Me.LabelX70)
        Me.GroupPanel10.Controls.Add(Me.LabelX71)
        Me.GroupPanel10.Controls.Add(Me.VrdmtopTB)
        Me.GroupPanel10.Controls.Add(Me.VsdTB)
        Me.GroupPanel10.DrawTitleBox = False
        Me.GroupPanel10.Location = New System.Drawing.Point(3, 3)
        Me.GroupPanel10.Name = "GroupPanel10"
        Me.GroupPanel10.Size = New System.Drawing.Size(226, 135)
        '
        '
        '
        Me.GroupPanel10.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanel10.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanel10.Style.BackColorGradientAngle = 90
        Me.GroupPanel10.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel10.Style.BorderBottomWidth = 1
        Me.GroupPanel10.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel10.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel10.Style.BorderLeftWidth = 1
        Me.GroupPanel10.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel10.Style.BorderRightWidth = 1
        Me.GroupPanel10.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel10.Style.BorderTopWidth = 1
        Me.GroupPanel10.Style.Class = ""
        Me.GroupPanel10.Style.CornerDiameter = 4
        Me.GroupPanel10.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel10.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel10.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel10.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel10.StyleMouseDown.Class = ""
        Me.GroupPanel10.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel10.StyleMouseOver.Class = ""
        Me.GroupPanel10.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel10.TabIndex = 3
        Me.GroupPanel10.Text = "In sommità"
        '
        'VRTOPLBL
        '
        Me.VRTOPLBL.AutoSize = True
        '
        '
        '
        Me.VRTOPLBL.BackgroundStyle.Class = ""
        Me.VRTOPLBL.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.VRTOPLBL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VRTOPLBL.Location = New System.Drawing.Point(23, 92)
        Me.VRTOPLBL.Name = "VRTOPLBL"
        Me.VRTOPLBL.Size = New System.Drawing.Size(168, 15)
        Me.VRTOPLBL.TabIndex = 2
        Me.VRTOPLBL.Text = "VERIFICA  NON SODDISFATTA"
        '
        'LabelX61
        '
        Me.LabelX61.AutoSize = True
        '
        '
        '
        Me.LabelX61.BackgroundStyle.Class = ""
        Me.LabelX61.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX61.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX61.Location = New System.Drawing.Point(67, 74)
        Me.LabelX61.Name = "LabelX61"
        Me.LabelX61.Size = New System.Drawing.Size(33, 12)
        Me.LabelX61.TabIndex = 2
        Me.LabelX61.Text = "Rdm,top"
        '
        'LabelX62
        '
        Me.LabelX62.AutoSize = True
        '
        '
        '
        Me.LabelX62.BackgroundStyle.Class = ""
        Me.LabelX62.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX62.Location = New System.Drawing.Point(101, 67)
        Me.LabelX62.Name = "LabelX62"
        Me.LabelX62.Size = New System.Drawing.Size(9, 15)
        Me.LabelX62.TabIndex = 2
        Me.LabelX62.Text = "≥"
        '
        'LabelX63
        '
        Me.LabelX63.AutoSize = True
        '
        '
        '
        Me.LabelX63.BackgroundStyle.Class = ""
        Me.LabelX63.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX63.Location = New System.Drawing.Point(116, 67)
        Me.LabelX63.Name = "LabelX63"
        Me.LabelX63.Size = New System.Drawing.Size(10, 15)
        Me.LabelX63.TabIndex = 2
        Me.LabelX63.Text = "V"
        '
        'LabelX64
        '
        Me.LabelX64.AutoSize = True
        '
        '
        '
        Me.LabelX64.BackgroundStyle.Class = ""
        Me.LabelX64.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX64.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX64.Location = New System.Drawing.Point(126, 74)
        Me.LabelX64.Name = "LabelX64"
        Me.LabelX64.Size = New System.Drawing.Size(26, 12)
        Me.LabelX64.TabIndex = 2
        Me.LabelX64.Text = "Sd,top"
        '
        'LabelX65
        '
        Me.LabelX65.AutoSize = True
        '
        '
        '
        Me.LabelX65.BackgroundStyle.Class = ""
        Me.LabelX65.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX65.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX65.Location = New System.Drawing.Point(15, 37)
        Me.LabelX65.Name = "LabelX65"
        Me.LabelX65.Size = New System.Drawing.Size(33, 12)
        Me.LabelX65.TabIndex = 2
        Me.LabelX65.Text = "Rdm,top"
        '
        'LabelX66
        '
        Me.LabelX66.AutoSize = True
        '
        '
        '
        Me.LabelX66.BackgroundStyle.Class = ""
        Me.LabelX66.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX66.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX66.Location = New System.Drawing.Point(20, 11)
        Me.LabelX66.Name = "LabelX66"
        Me.LabelX66.Size = New System.Drawing.Size(26, 12)
        Me.LabelX66.TabIndex = 2
        Me.LabelX66.Text = "Sd,top"
        '
        'LabelX67
        '
        Me.LabelX67.AutoSize = True
        '
        '
        '
        Me.LabelX67.BackgroundStyle.Class = ""
        Me.LabelX67.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX67.Location = New System.Drawing.Point(168, 30)
        Me.LabelX67.Name = "LabelX67"
        Me.LabelX67.Size = New System.Drawing.Size(37, 15)
        Me.LabelX67.TabIndex = 2
        Me.LabelX67.Text = "kNm/m"
        '
        'LabelX68
        '
        Me.LabelX68.AutoSize = True
        '
        '
        '
        Me.LabelX68.BackgroundStyle.Class = ""
        Me.LabelX68.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX68.Location = New System.Drawing.Point(168, 4)
        Me.LabelX68.Name = "LabelX68"
        Me.LabelX68.Size = New System.Drawing.Size(37, 15)
        Me.LabelX68.TabIndex = 2
        Me.LabelX68.Text = "kNm/m"
        '
        'LabelX69
        '
        Me.LabelX69.AutoSize = True
        '
        '
        '
        Me.LabelX69.BackgroundStyle.Class = ""
        Me.LabelX69.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX69.Location = New System.Drawing.Point(59, 67)
        Me.LabelX69.Name = "LabelX69"
        Me.LabelX69.Size = New System.Drawing.Size(10, 15)
        Me.LabelX69.TabIndex = 2
        Me.LabelX69.Text = "V"
        '
        'LabelX70
        '
        Me.LabelX70.AutoSize = True
        '
        '
        '
        Me.LabelX70.BackgroundStyle.Class = ""
        Me.LabelX70.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX70.Location = New System.Drawing.Point(7, 30)
        Me.LabelX70.Name = "LabelX70"
        Me.LabelX70.Size = New System.Drawing.Size(45, 15)
        Me.LabelX70.TabIndex = 2
        Me.LabelX70.Text = "V           :"
        '
        'LabelX71
        '
        Me.LabelX71.AutoSize = True
        '
        '
        '
        Me.LabelX71.BackgroundStyle.Class = ""
        Me.LabelX71.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX71.Location = New System.Drawing.Point(12, 4)
        Me.LabelX71.Name = "LabelX71"
        Me.LabelX71.Size = New System.Drawing.Size(39, 15)
        Me.LabelX71.TabIndex = 2
        Me.LabelX71.Text = "V         :"
        '
        'VrdmtopTB
        '
        '
        '
        '
        Me.VrdmtopTB.Border.Class = "TextBoxBorder"
        Me.VrdmtopTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.VrdmtopTB.Enabled = False
        Me.VrdmtopTB.Location = New System.Drawing.Point(62, 29)
        Me.VrdmtopTB.Name = "VrdmtopTB"
        Me.VrdmtopTB.Size = New System.Drawing.Size(100, 20)
        Me.VrdmtopTB.TabIndex = 1
        '
        'VsdTB
        '
        '
        '
        '
        Me.VsdTB.Border.Class = "TextBoxBorder"
        Me.VsdTB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.VsdTB.Enabled = False
        Me.VsdTB.Location = New System.Drawing.Point(62, 3)
        Me.VsdTB.Name = "VsdTB"
        Me.VsdTB.Size = New System.Drawing.Size(100, 20)
        Me.VsdTB.TabIndex = 0
        '
        'DettagliRibaltamento
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(507, 544)
        Me.Controls.Add(Me.GroupPanel4)
        Me.Controls.Add(Me.GroupPanel1)
        Me.DoubleBuffered = True
        Me.EnableGlass = False
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DettagliRibaltamento"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Verifiche fuori dal piano della muratura"
        Me.GroupPanel1.ResumeLayout(False)
        Me.GroupPanel3.ResumeLayout(False)
        Me.GroupPanel3.PerformLayout()
        Me.GroupPanel2.ResumeLayout(False)
        Me.GroupPanel2.PerformLayout()
        Me.GroupPanel4.ResumeLayout(False)
        Me.GroupPanel5.ResumeLayout(False)
        Me.GroupPanel5.PerformLayout()
        Me.GroupPanel6.ResumeLayout(False)
        Me.GroupPanel6.PerformLayout()
        Me.GroupPanel7.ResumeLayout(False)
        Me.GroupPanel8.ResumeLayout(False)
        Me.GroupPanel9.ResumeLayout(False)
        Me.GroupPanel9.PerformLayout()
        Me.GroupPanel10.ResumeLayout(False)
        Me.GroupPanel10.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents NRTOPLBL As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents M0dtopTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents MsdtopTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents GroupPanel1 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents GroupPanel2 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents GroupPanel3 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents NRBASELBL As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX13 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX14 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX15 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX16 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX17 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX18 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX19 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX20 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX21 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX22 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX23 As DevComponents.DotNetBar.LabelX
    Friend WithEvents M0dbaseTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents MsdbaseTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX10 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX11 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX9 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents GroupPanel4 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents GroupPanel8 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents GroupPanel9 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents VRBASELBL As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX49 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX50 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX51 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX52 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX53 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX54 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX55 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX56 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX57 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX58 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX59 As DevComponents.DotNetBar.LabelX
    Friend WithEvents VrdmbaseTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Vsd2TB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents GroupPanel10 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents VRTOPLBL As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX61 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX62 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX63 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX64 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX65 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX66 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX67 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX68 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX69 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX70 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX71 As DevComponents.DotNetBar.LabelX
    Friend WithEvents VrdmtopTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents VsdTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents GroupPanel7 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents GroupPanel5 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents RBASELBL As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX25 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX26 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX27 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX28 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX29 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX30 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX31 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX32 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX33 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX34 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX35 As DevComponents.DotNetBar.LabelX
    Friend WithEvents MRdBaseTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Msd2BaseTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents GroupPanel6 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents RTOPLBL As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX37 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX38 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX39 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX40 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX41 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX42 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX43 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX44 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX45 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX46 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX47 As DevComponents.DotNetBar.LabelX
    Friend WithEvents MrdTopTB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Msd2topTB As DevComponents.DotNetBar.Controls.TextBoxX
End Class
