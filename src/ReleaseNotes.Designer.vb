<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReleaseNotes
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
        Me.panelAbout = New System.Windows.Forms.Panel()
        Me.txtAbout = New System.Windows.Forms.TextBox()
        Me.pictureBox1 = New System.Windows.Forms.PictureBox()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.panelAbout.SuspendLayout()
        CType(Me.pictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'panelAbout
        '
        Me.panelAbout.Controls.Add(Me.txtAbout)
        Me.panelAbout.Controls.Add(Me.pictureBox1)
        Me.panelAbout.Location = New System.Drawing.Point(18, 3)
        Me.panelAbout.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.panelAbout.Name = "panelAbout"
        Me.panelAbout.Size = New System.Drawing.Size(200, 327)
        Me.panelAbout.TabIndex = 5
        '
        'txtAbout
        '
        Me.txtAbout.BackColor = System.Drawing.Color.LightSteelBlue
        Me.txtAbout.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAbout.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAbout.Location = New System.Drawing.Point(12, 252)
        Me.txtAbout.Multiline = True
        Me.txtAbout.Name = "txtAbout"
        Me.txtAbout.ReadOnly = True
        Me.txtAbout.Size = New System.Drawing.Size(163, 72)
        Me.txtAbout.TabIndex = 1
        '
        'pictureBox1
        '
        Me.pictureBox1.Image = My.Resources.Resources.ReleaseCalendarCreator_icon_256
        Me.pictureBox1.Location = New System.Drawing.Point(-92, -88)
        Me.pictureBox1.Name = "pictureBox1"
        Me.pictureBox1.Size = New System.Drawing.Size(256, 256)
        Me.pictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pictureBox1.TabIndex = 0
        Me.pictureBox1.TabStop = False
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(320, 23)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(383, 300)
        Me.WebBrowser1.TabIndex = 4
        '
        'ReleaseNotes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(721, 332)
        Me.Controls.Add(Me.panelAbout)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Name = "ReleaseNotes"
        Me.Text = "ReleaseNotes"
        Me.panelAbout.ResumeLayout(False)
        Me.panelAbout.PerformLayout()
        CType(Me.pictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Private WithEvents panelAbout As Panel
    Private WithEvents txtAbout As TextBox
    Private WithEvents pictureBox1 As PictureBox
    Friend WithEvents WebBrowser1 As WebBrowser
End Class
