<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TipologiaMuratura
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
        Me.TipoCB = New System.Windows.Forms.ComboBox()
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
        Me.Label1.Text = "Tipologia di muratura"
        '
        'TipoCB
        '
        Me.TipoCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TipoCB.Location = New System.Drawing.Point(260, 15)
        Me.TipoCB.Name = "TipoCB"
        Me.TipoCB.Size = New System.Drawing.Size(330, 21)
        Me.TipoCB.TabIndex = 1
        '
        'OkBT
        '
        Me.OkBT.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.OkBT.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.OkBT.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OkBT.Location = New System.Drawing.Point(418, 53)
        Me.OkBT.Name = "OkBT"
        Me.OkBT.Size = New System.Drawing.Size(80, 23)
        Me.OkBT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.OkBT.TabIndex = 2
        Me.OkBT.Text = "OK"
        '
        'AnnullaBT
        '
        Me.AnnullaBT.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.AnnullaBT.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.AnnullaBT.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.AnnullaBT.Location = New System.Drawing.Point(508, 53)
        Me.AnnullaBT.Name = "AnnullaBT"
        Me.AnnullaBT.Size = New System.Drawing.Size(80, 23)
        Me.AnnullaBT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.AnnullaBT.TabIndex = 3
        Me.AnnullaBT.Text = "Annulla"
        '
        'TipologiaMuratura
        '
        Me.AcceptButton = Me.OkBT
        Me.CancelButton = Me.AnnullaBT
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(610, 93)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TipoCB)
        Me.Controls.Add(Me.OkBT)
        Me.Controls.Add(Me.AnnullaBT)
        Me.EnableGlass = False
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "TipologiaMuratura"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Seleziona muratura"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TipoCB As System.Windows.Forms.ComboBox
    Friend WithEvents OkBT As DevComponents.DotNetBar.ButtonX
    Friend WithEvents AnnullaBT As DevComponents.DotNetBar.ButtonX
End Class
