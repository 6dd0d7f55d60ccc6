<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class infoSperimentale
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(infoSperimentale))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RelSpeBTN = New DevComponents.DotNetBar.ButtonX()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(23, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(414, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Clicca per visualizzare un word con la relazione di calcolo del coefficiente spe" &
    "rimentale"
        '
        'RelSpeBTN
        '
        Me.RelSpeBTN.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.RelSpeBTN.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.RelSpeBTN.Location = New System.Drawing.Point(164, 57)
        Me.RelSpeBTN.Name = "RelSpeBTN"
        Me.RelSpeBTN.Size = New System.Drawing.Size(116, 23)
        Me.RelSpeBTN.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.RelSpeBTN.TabIndex = 1
        Me.RelSpeBTN.Text = "Visualizza relazione"
        '
        'infoSperimentale
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(452, 107)
        Me.Controls.Add(Me.RelSpeBTN)
        Me.Controls.Add(Me.Label1)
        Me.DoubleBuffered = True
        Me.EnableGlass = False
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "infoSperimentale"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Info coefficiente sperimentale"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents RelSpeBTN As DevComponents.DotNetBar.ButtonX
End Class
