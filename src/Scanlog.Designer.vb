<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Scanlog
    Inherits System.Windows.Forms.Form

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Scanlog))
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.Threat = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.SuspendLayout()
        '
        'ListView1
        '
        Me.ListView1.BackColor = System.Drawing.SystemColors.Desktop
        Me.ListView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.Threat, Me.ColumnHeader1, Me.ColumnHeader2})
        Me.ListView1.Font = New System.Drawing.Font(Global.WindowsApplication1.My.Resources.Resources.Font, 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListView1.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.ListView1.Location = New System.Drawing.Point(15, 43)
        Me.ListView1.MultiSelect = False
        Me.ListView1.Name = Global.WindowsApplication1.My.Resources.Resources.Listview1
        Me.ListView1.Size = New System.Drawing.Size(444, 212)
        Me.ListView1.TabIndex = 0
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'Threat
        '
        Me.Threat.Text = Global.WindowsApplication1.My.Resources.Resources.Virus
        Me.Threat.Width = 151
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = Global.WindowsApplication1.My.Resources.Resources.File
        Me.ColumnHeader1.Width = 603
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = Global.WindowsApplication1.My.Resources.Resources.Filesize
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(298, 14)
        Me.Button2.Name = Global.WindowsApplication1.My.Resources.Resources.Button2
        Me.Button2.Size = New System.Drawing.Size(82, 24)
        Me.Button2.TabIndex = 14
        Me.Button2.Text = Global.WindowsApplication1.My.Resources.Resources.Button2Text
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(15, 17)
        Me.TextBox1.Name = Global.WindowsApplication1.My.Resources.Resources.TextBox1
        Me.TextBox1.Size = New System.Drawing.Size(277, 20)
        Me.TextBox1.TabIndex = 13
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(384, 13)
        Me.Button3.Name = Global.WindowsApplication1.My.Resources.Resources.Button3
        Me.Button3.Size = New System.Drawing.Size(73, 24)
        Me.Button3.TabIndex = 15
        Me.Button3.Text = Global.WindowsApplication1.My.Resources.Resources.Button3Text
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(15, 262)
        Me.Button1.Name = Global.WindowsApplication1.My.Resources.Resources.Button1
        Me.Button1.Size = New System.Drawing.Size(98, 24)
        Me.Button1.TabIndex = 16
        Me.Button1.Text = Global.WindowsApplication1.My.Resources.Resources.Unquarantine
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(16, 258)
        Me.ProgressBar1.Name = Global.WindowsApplication1.My.Resources.Resources.ProgressBar1
        Me.ProgressBar1.Size = New System.Drawing.Size(442, 2)
        Me.ProgressBar1.TabIndex = 17
        '
        'Scanlog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Blue
        Me.BackgroundImage = ImageResources.GetScanlogBackground()
        Me.ClientSize = New System.Drawing.Size(484, 312)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.ListView1)
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = Global.WindowsApplication1.My.Resources.Resources.Scanlog
        Me.Text = Global.WindowsApplication1.My.Resources.Resources.Logs
        Me.TransparencyKey = System.Drawing.Color.Blue
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents Threat As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
End Class
