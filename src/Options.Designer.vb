<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Options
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
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.pnlGeneral = New System.Windows.Forms.Panel()
        Me.chkVersionOnStartup = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.pnlStaging = New System.Windows.Forms.Panel()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.pnlWorkSchedule = New System.Windows.Forms.Panel()
        Me.pnlGeneral.SuspendLayout()
        Me.pnlStaging.SuspendLayout()
        Me.pnlWorkSchedule.SuspendLayout()
        Me.SuspendLayout()
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(7, 29)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(49, 15)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "Startup"
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.Color.CornflowerBlue
        Me.TextBox5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.ForeColor = System.Drawing.Color.White
        Me.TextBox5.Location = New System.Drawing.Point(0, 0)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(320, 18)
        Me.TextBox5.TabIndex = 15
        Me.TextBox5.Text = "   General Options"
        '
        'pnlGeneral
        '
        Me.pnlGeneral.BackColor = System.Drawing.SystemColors.Window
        Me.pnlGeneral.Controls.Add(Me.chkVersionOnStartup)
        Me.pnlGeneral.Controls.Add(Me.Label1)
        Me.pnlGeneral.Controls.Add(Me.Label2)
        Me.pnlGeneral.Controls.Add(Me.TextBox5)
        Me.pnlGeneral.Location = New System.Drawing.Point(152, 2)
        Me.pnlGeneral.Name = "pnlGeneral"
        Me.pnlGeneral.Size = New System.Drawing.Size(320, 408)
        Me.pnlGeneral.TabIndex = 21
        '
        'chkVersionOnStartup
        '
        Me.chkVersionOnStartup.AutoSize = True
        Me.chkVersionOnStartup.Location = New System.Drawing.Point(19, 47)
        Me.chkVersionOnStartup.Name = "chkVersionOnStartup"
        Me.chkVersionOnStartup.Size = New System.Drawing.Size(184, 17)
        Me.chkVersionOnStartup.TabIndex = 19
        Me.chkVersionOnStartup.Text = "Check for new version on Startup"
        Me.chkVersionOnStartup.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(7, 125)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(46, 15)
        Me.Label1.TabIndex = 18
        Me.Label1.Text = "Closing"
        '
        'ListBox1
        '
        Me.ListBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Items.AddRange(New Object() {"General"})
        Me.ListBox1.Location = New System.Drawing.Point(2, 2)
        Me.ListBox1.Margin = New System.Windows.Forms.Padding(8, 8, 3, 4)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(144, 403)
        Me.ListBox1.TabIndex = 20
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.CornflowerBlue
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.ForeColor = System.Drawing.Color.White
        Me.TextBox4.Location = New System.Drawing.Point(0, 0)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(320, 18)
        Me.TextBox4.TabIndex = 8
        Me.TextBox4.Text = "   Staging Options"
        '
        'pnlStaging
        '
        Me.pnlStaging.BackColor = System.Drawing.SystemColors.Window
        Me.pnlStaging.Controls.Add(Me.TextBox4)
        Me.pnlStaging.Location = New System.Drawing.Point(807, 2)
        Me.pnlStaging.Name = "pnlStaging"
        Me.pnlStaging.Size = New System.Drawing.Size(320, 408)
        Me.pnlStaging.TabIndex = 23
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.CornflowerBlue
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.ForeColor = System.Drawing.Color.White
        Me.TextBox2.Location = New System.Drawing.Point(0, 0)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(320, 18)
        Me.TextBox2.TabIndex = 8
        Me.TextBox2.Text = "   Work Schedule Options"
        '
        'pnlWorkSchedule
        '
        Me.pnlWorkSchedule.BackColor = System.Drawing.SystemColors.Window
        Me.pnlWorkSchedule.Controls.Add(Me.TextBox2)
        Me.pnlWorkSchedule.Location = New System.Drawing.Point(481, 2)
        Me.pnlWorkSchedule.Name = "pnlWorkSchedule"
        Me.pnlWorkSchedule.Size = New System.Drawing.Size(320, 408)
        Me.pnlWorkSchedule.TabIndex = 22
        '
        'Options
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1179, 417)
        Me.Controls.Add(Me.pnlGeneral)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.pnlStaging)
        Me.Controls.Add(Me.pnlWorkSchedule)
        Me.Name = "Options"
        Me.Text = "Options"
        Me.pnlGeneral.ResumeLayout(False)
        Me.pnlGeneral.PerformLayout()
        Me.pnlStaging.ResumeLayout(False)
        Me.pnlStaging.PerformLayout()
        Me.pnlWorkSchedule.ResumeLayout(False)
        Me.pnlWorkSchedule.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents pnlGeneral As System.Windows.Forms.Panel
    Friend WithEvents chkVersionOnStartup As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents pnlStaging As System.Windows.Forms.Panel
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents pnlWorkSchedule As System.Windows.Forms.Panel
End Class
