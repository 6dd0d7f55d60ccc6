<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DatiPannello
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
        Me.lTB = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.tTB = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.hTB = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.NTB = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.VedTB = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.MedTB = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.nfCB = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.MsdTopTB = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.MsdBaseTB = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.VsdTB = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.RettRB = New System.Windows.Forms.RadioButton()
        Me.CircRB = New System.Windows.Forms.RadioButton()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.bTB = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.dTB = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.DiamTB = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.NsdTB = New System.Windows.Forms.TextBox()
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
        Me.Label1.Text = "Lunghezza del pannello l [m]"
        '
        'lTB
        '
        Me.lTB.Location = New System.Drawing.Point(260, 15)
        Me.lTB.Name = "lTB"
        Me.lTB.Size = New System.Drawing.Size(100, 21)
        Me.lTB.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Spessore del pannello t [m]"
        '
        'tTB
        '
        Me.tTB.Location = New System.Drawing.Point(260, 43)
        Me.tTB.Name = "tTB"
        Me.tTB.Size = New System.Drawing.Size(100, 21)
        Me.tTB.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 74)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Altezza del pannello h [m]"
        '
        'hTB
        '
        Me.hTB.Location = New System.Drawing.Point(260, 71)
        Me.hTB.Name = "hTB"
        Me.hTB.Size = New System.Drawing.Size(100, 21)
        Me.hTB.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 102)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Sforzo normale N [kN]"
        '
        'NTB
        '
        Me.NTB.Location = New System.Drawing.Point(260, 99)
        Me.NTB.Name = "NTB"
        Me.NTB.Size = New System.Drawing.Size(100, 21)
        Me.NTB.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 130)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Taglio di progetto Ved [kN]"
        '
        'VedTB
        '
        Me.VedTB.Location = New System.Drawing.Point(260, 127)
        Me.VedTB.Name = "VedTB"
        Me.VedTB.Size = New System.Drawing.Size(100, 21)
        Me.VedTB.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 158)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Momento di progetto Med [kNm]"
        '
        'MedTB
        '
        Me.MedTB.Location = New System.Drawing.Point(260, 155)
        Me.MedTB.Name = "MedTB"
        Me.MedTB.Size = New System.Drawing.Size(100, 21)
        Me.MedTB.TabIndex = 11
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 186)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Facce rinforzate nf"
        '
        'nfCB
        '
        Me.nfCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.nfCB.Items.AddRange(New Object() {"1", "2"})
        Me.nfCB.Location = New System.Drawing.Point(260, 183)
        Me.nfCB.Name = "nfCB"
        Me.nfCB.Size = New System.Drawing.Size(100, 21)
        Me.nfCB.TabIndex = 13
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 214)
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Ribaltamento: Msd,top [kNm/m]"
        '
        'MsdTopTB
        '
        Me.MsdTopTB.Location = New System.Drawing.Point(260, 211)
        Me.MsdTopTB.Name = "MsdTopTB"
        Me.MsdTopTB.Size = New System.Drawing.Size(100, 21)
        Me.MsdTopTB.TabIndex = 15
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(12, 242)
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "Ribaltamento: Msd,base [kNm/m]"
        '
        'MsdBaseTB
        '
        Me.MsdBaseTB.Location = New System.Drawing.Point(260, 239)
        Me.MsdBaseTB.Name = "MsdBaseTB"
        Me.MsdBaseTB.Size = New System.Drawing.Size(100, 21)
        Me.MsdBaseTB.TabIndex = 17
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(12, 270)
        Me.Label10.Name = "Label10"
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "Ribaltamento: Vsd [kN/m]"
        '
        'VsdTB
        '
        Me.VsdTB.Location = New System.Drawing.Point(260, 267)
        Me.VsdTB.Name = "VsdTB"
        Me.VsdTB.Size = New System.Drawing.Size(100, 21)
        Me.VsdTB.TabIndex = 19
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(12, 298)
        Me.Label11.Name = "Label11"
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "Sezione della colonna"
        '
        'RettRB
        '
        Me.RettRB.AutoSize = True
        Me.RettRB.Checked = True
        Me.RettRB.Text = "rettangolare"
        Me.RettRB.Location = New System.Drawing.Point(160, 295)
        Me.RettRB.Name = "RettRB"
        Me.RettRB.TabIndex = 21
        '
        'CircRB
        '
        Me.CircRB.AutoSize = True
        Me.CircRB.Text = "circolare"
        Me.CircRB.Location = New System.Drawing.Point(270, 295)
        Me.CircRB.Name = "CircRB"
        Me.CircRB.TabIndex = 22
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(12, 326)
        Me.Label12.Name = "Label12"
        Me.Label12.TabIndex = 23
        Me.Label12.Text = "Colonna: lato b [m]"
        '
        'bTB
        '
        Me.bTB.Location = New System.Drawing.Point(260, 323)
        Me.bTB.Name = "bTB"
        Me.bTB.Size = New System.Drawing.Size(100, 21)
        Me.bTB.TabIndex = 24
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(12, 354)
        Me.Label13.Name = "Label13"
        Me.Label13.TabIndex = 25
        Me.Label13.Text = "Colonna: lato d [m]"
        '
        'dTB
        '
        Me.dTB.Location = New System.Drawing.Point(260, 351)
        Me.dTB.Name = "dTB"
        Me.dTB.Size = New System.Drawing.Size(100, 21)
        Me.dTB.TabIndex = 26
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(12, 382)
        Me.Label14.Name = "Label14"
        Me.Label14.TabIndex = 27
        Me.Label14.Text = "Colonna: diametro D [m]"
        '
        'DiamTB
        '
        Me.DiamTB.Location = New System.Drawing.Point(260, 379)
        Me.DiamTB.Name = "DiamTB"
        Me.DiamTB.Size = New System.Drawing.Size(100, 21)
        Me.DiamTB.TabIndex = 28
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(12, 410)
        Me.Label15.Name = "Label15"
        Me.Label15.TabIndex = 29
        Me.Label15.Text = "Colonna: sforzo normale Nsd [kN]"
        '
        'NsdTB
        '
        Me.NsdTB.Location = New System.Drawing.Point(260, 407)
        Me.NsdTB.Name = "NsdTB"
        Me.NsdTB.Size = New System.Drawing.Size(100, 21)
        Me.NsdTB.TabIndex = 30
        '
        'OkBT
        '
        Me.OkBT.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.OkBT.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.OkBT.Location = New System.Drawing.Point(208, 445)
        Me.OkBT.Name = "OkBT"
        Me.OkBT.Size = New System.Drawing.Size(80, 23)
        Me.OkBT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.OkBT.TabIndex = 31
        Me.OkBT.Text = "OK"
        '
        'AnnullaBT
        '
        Me.AnnullaBT.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.AnnullaBT.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.AnnullaBT.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.AnnullaBT.Location = New System.Drawing.Point(298, 445)
        Me.AnnullaBT.Name = "AnnullaBT"
        Me.AnnullaBT.Size = New System.Drawing.Size(80, 23)
        Me.AnnullaBT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.AnnullaBT.TabIndex = 32
        Me.AnnullaBT.Text = "Annulla"
        '
        'DatiPannello
        '
        Me.AcceptButton = Me.OkBT
        Me.CancelButton = Me.AnnullaBT
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(400, 485)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lTB)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.tTB)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.hTB)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.NTB)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.VedTB)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.MedTB)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.nfCB)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.MsdTopTB)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.MsdBaseTB)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.VsdTB)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.RettRB)
        Me.Controls.Add(Me.CircRB)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.bTB)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.dTB)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.DiamTB)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.NsdTB)
        Me.Controls.Add(Me.OkBT)
        Me.Controls.Add(Me.AnnullaBT)
        Me.EnableGlass = False
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DatiPannello"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Dati pannello"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lTB As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tTB As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents hTB As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents NTB As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents VedTB As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents MedTB As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents nfCB As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents MsdTopTB As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents MsdBaseTB As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents VsdTB As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents RettRB As System.Windows.Forms.RadioButton
    Friend WithEvents CircRB As System.Windows.Forms.RadioButton
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents bTB As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents dTB As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents DiamTB As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents NsdTB As System.Windows.Forms.TextBox
    Friend WithEvents OkBT As DevComponents.DotNetBar.ButtonX
    Friend WithEvents AnnullaBT As DevComponents.DotNetBar.ButtonX
End Class
