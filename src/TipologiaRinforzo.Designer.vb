<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TipologiaRinforzo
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.MaterialeCB = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ProdCB = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.MaltaCB = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DMagliaTB = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.AnTB = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.fTTB = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.EfTB = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.epsuTB = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.tfTB = New System.Windows.Forms.TextBox()
        Me.OkBT = New DevComponents.DotNetBar.ButtonX()
        Me.AnnullaBT = New DevComponents.DotNetBar.ButtonX()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Materiale"
        '
        'MaterialeCB
        '
        Me.MaterialeCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MaterialeCB.Location = New System.Drawing.Point(200, 15)
        Me.MaterialeCB.Name = "MaterialeCB"
        Me.MaterialeCB.Size = New System.Drawing.Size(220, 21)
        Me.MaterialeCB.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Prodotto"
        '
        'ProdCB
        '
        Me.ProdCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ProdCB.Location = New System.Drawing.Point(200, 43)
        Me.ProdCB.Name = "ProdCB"
        Me.ProdCB.Size = New System.Drawing.Size(220, 21)
        Me.ProdCB.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 74)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Malta"
        '
        'MaltaCB
        '
        Me.MaltaCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MaltaCB.Location = New System.Drawing.Point(200, 71)
        Me.MaltaCB.Name = "MaltaCB"
        Me.MaltaCB.Size = New System.Drawing.Size(220, 21)
        Me.MaltaCB.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 102)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Dimensione maglia [mm]"
        '
        'DMagliaTB
        '
        Me.DMagliaTB.ReadOnly = True
        Me.DMagliaTB.Location = New System.Drawing.Point(200, 99)
        Me.DMagliaTB.Name = "DMagliaTB"
        Me.DMagliaTB.Size = New System.Drawing.Size(100, 21)
        Me.DMagliaTB.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 130)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Area netta filo An [mm²]"
        '
        'AnTB
        '
        Me.AnTB.ReadOnly = True
        Me.AnTB.Location = New System.Drawing.Point(200, 127)
        Me.AnTB.Name = "AnTB"
        Me.AnTB.Size = New System.Drawing.Size(100, 21)
        Me.AnTB.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 158)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Resistenza a trazione fT [N/mm²]"
        '
        'fTTB
        '
        Me.fTTB.ReadOnly = True
        Me.fTTB.Location = New System.Drawing.Point(200, 155)
        Me.fTTB.Name = "fTTB"
        Me.fTTB.Size = New System.Drawing.Size(100, 21)
        Me.fTTB.TabIndex = 11
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 186)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Modulo elastico Ef [N/mm²]"
        '
        'EfTB
        '
        Me.EfTB.ReadOnly = True
        Me.EfTB.Location = New System.Drawing.Point(200, 183)
        Me.EfTB.Name = "EfTB"
        Me.EfTB.Size = New System.Drawing.Size(100, 21)
        Me.EfTB.TabIndex = 13
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 214)
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Deformazione ultima εu [-]"
        '
        'epsuTB
        '
        Me.epsuTB.ReadOnly = True
        Me.epsuTB.Location = New System.Drawing.Point(200, 211)
        Me.epsuTB.Name = "epsuTB"
        Me.epsuTB.Size = New System.Drawing.Size(100, 21)
        Me.epsuTB.TabIndex = 15
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(12, 242)
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "Spessore equivalente tf [mm]"
        '
        'tfTB
        '
        Me.tfTB.ReadOnly = True
        Me.tfTB.Location = New System.Drawing.Point(200, 239)
        Me.tfTB.Name = "tfTB"
        Me.tfTB.Size = New System.Drawing.Size(100, 21)
        Me.tfTB.TabIndex = 17
        '
        'OkBT
        '
        Me.OkBT.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.OkBT.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.OkBT.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OkBT.Location = New System.Drawing.Point(150, 277)
        Me.OkBT.Name = "OkBT"
        Me.OkBT.Size = New System.Drawing.Size(80, 23)
        Me.OkBT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.OkBT.TabIndex = 18
        Me.OkBT.Text = "OK"
        '
        'AnnullaBT
        '
        Me.AnnullaBT.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.AnnullaBT.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.AnnullaBT.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.AnnullaBT.Location = New System.Drawing.Point(240, 277)
        Me.AnnullaBT.Name = "AnnullaBT"
        Me.AnnullaBT.Size = New System.Drawing.Size(80, 23)
        Me.AnnullaBT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.AnnullaBT.TabIndex = 19
        Me.AnnullaBT.Text = "Annulla"
        '
        'TipologiaRinforzo
        '
        Me.AcceptButton = Me.OkBT
        Me.CancelButton = Me.AnnullaBT
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(440, 317)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.MaterialeCB)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ProdCB)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.MaltaCB)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.DMagliaTB)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.AnTB)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.fTTB)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.EfTB)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.epsuTB)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.tfTB)
        Me.Controls.Add(Me.OkBT)
        Me.Controls.Add(Me.AnnullaBT)
        Me.EnableGlass = False
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "TipologiaRinforzo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Caratteristiche rinforzo"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents MaterialeCB As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ProdCB As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents MaltaCB As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DMagliaTB As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents AnTB As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents fTTB As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents EfTB As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents epsuTB As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents tfTB As System.Windows.Forms.TextBox
    Friend WithEvents OkBT As DevComponents.DotNetBar.ButtonX
    Friend WithEvents AnnullaBT As DevComponents.DotNetBar.ButtonX
End Class
