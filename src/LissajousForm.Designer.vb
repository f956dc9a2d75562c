Partial Public Class LissajousForm
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
            t.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents doek As System.Windows.Forms.PictureBox
    Friend WithEvents hf1 As System.Windows.Forms.RadioButton
    Friend WithEvents hf2 As System.Windows.Forms.RadioButton
    Friend WithEvents hf3 As System.Windows.Forms.RadioButton
    Friend WithEvents hf4 As System.Windows.Forms.RadioButton
    Friend WithEvents hf5 As System.Windows.Forms.RadioButton
    Friend WithEvents vf5 As System.Windows.Forms.RadioButton
    Friend WithEvents vf4 As System.Windows.Forms.RadioButton
    Friend WithEvents vf3 As System.Windows.Forms.RadioButton
    Friend WithEvents vf2 As System.Windows.Forms.RadioButton
    Friend WithEvents vf1 As System.Windows.Forms.RadioButton
    Friend WithEvents gr5 As System.Windows.Forms.RadioButton
    Friend WithEvents gr4 As System.Windows.Forms.RadioButton
    Friend WithEvents gr3 As System.Windows.Forms.RadioButton
    Friend WithEvents gr2 As System.Windows.Forms.RadioButton
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents gr1 As System.Windows.Forms.RadioButton
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.hf5 = New System.Windows.Forms.RadioButton
        Me.hf4 = New System.Windows.Forms.RadioButton
        Me.hf3 = New System.Windows.Forms.RadioButton
        Me.hf2 = New System.Windows.Forms.RadioButton
        Me.hf1 = New System.Windows.Forms.RadioButton
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.vf5 = New System.Windows.Forms.RadioButton
        Me.vf4 = New System.Windows.Forms.RadioButton
        Me.vf3 = New System.Windows.Forms.RadioButton
        Me.vf2 = New System.Windows.Forms.RadioButton
        Me.vf1 = New System.Windows.Forms.RadioButton
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.gr5 = New System.Windows.Forms.RadioButton
        Me.gr4 = New System.Windows.Forms.RadioButton
        Me.gr3 = New System.Windows.Forms.RadioButton
        Me.gr2 = New System.Windows.Forms.RadioButton
        Me.gr1 = New System.Windows.Forms.RadioButton
        Me.doek = New System.Windows.Forms.PictureBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.doek, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.hf5)
        Me.GroupBox1.Controls.Add(Me.hf4)
        Me.GroupBox1.Controls.Add(Me.hf3)
        Me.GroupBox1.Controls.Add(Me.hf2)
        Me.GroupBox1.Controls.Add(Me.hf1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 24)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(293, 56)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Horizontale frequentie"
        '
        'hf5
        '
        Me.hf5.Location = New System.Drawing.Point(240, 24)
        Me.hf5.Name = "hf5"
        Me.hf5.Size = New System.Drawing.Size(32, 16)
        Me.hf5.TabIndex = 4
        Me.hf5.Text = "5"
        '
        'hf4
        '
        Me.hf4.Location = New System.Drawing.Point(184, 24)
        Me.hf4.Name = "hf4"
        Me.hf4.Size = New System.Drawing.Size(32, 16)
        Me.hf4.TabIndex = 3
        Me.hf4.Text = "4"
        '
        'hf3
        '
        Me.hf3.Location = New System.Drawing.Point(128, 24)
        Me.hf3.Name = "hf3"
        Me.hf3.Size = New System.Drawing.Size(32, 16)
        Me.hf3.TabIndex = 2
        Me.hf3.Text = "3"
        '
        'hf2
        '
        Me.hf2.Location = New System.Drawing.Point(72, 24)
        Me.hf2.Name = "hf2"
        Me.hf2.Size = New System.Drawing.Size(40, 16)
        Me.hf2.TabIndex = 1
        Me.hf2.Text = "2"
        '
        'hf1
        '
        Me.hf1.Location = New System.Drawing.Point(16, 24)
        Me.hf1.Name = "hf1"
        Me.hf1.Size = New System.Drawing.Size(32, 16)
        Me.hf1.TabIndex = 0
        Me.hf1.Text = "1"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.vf5)
        Me.GroupBox2.Controls.Add(Me.vf4)
        Me.GroupBox2.Controls.Add(Me.vf3)
        Me.GroupBox2.Controls.Add(Me.vf2)
        Me.GroupBox2.Controls.Add(Me.vf1)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 86)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(293, 56)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Vertikale frequentie"
        '
        'vf5
        '
        Me.vf5.Location = New System.Drawing.Point(240, 24)
        Me.vf5.Name = "vf5"
        Me.vf5.Size = New System.Drawing.Size(32, 16)
        Me.vf5.TabIndex = 4
        Me.vf5.Text = "5"
        '
        'vf4
        '
        Me.vf4.Location = New System.Drawing.Point(184, 24)
        Me.vf4.Name = "vf4"
        Me.vf4.Size = New System.Drawing.Size(40, 16)
        Me.vf4.TabIndex = 3
        Me.vf4.Text = "4"
        '
        'vf3
        '
        Me.vf3.Location = New System.Drawing.Point(128, 24)
        Me.vf3.Name = "vf3"
        Me.vf3.Size = New System.Drawing.Size(40, 16)
        Me.vf3.TabIndex = 2
        Me.vf3.Text = "3"
        '
        'vf2
        '
        Me.vf2.Location = New System.Drawing.Point(80, 24)
        Me.vf2.Name = "vf2"
        Me.vf2.Size = New System.Drawing.Size(40, 16)
        Me.vf2.TabIndex = 1
        Me.vf2.Text = "2"
        '
        'vf1
        '
        Me.vf1.Location = New System.Drawing.Point(16, 24)
        Me.vf1.Name = "vf1"
        Me.vf1.Size = New System.Drawing.Size(40, 16)
        Me.vf1.TabIndex = 0
        Me.vf1.Text = "1"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.gr5)
        Me.GroupBox3.Controls.Add(Me.gr4)
        Me.GroupBox3.Controls.Add(Me.gr3)
        Me.GroupBox3.Controls.Add(Me.gr2)
        Me.GroupBox3.Controls.Add(Me.gr1)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 148)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(293, 56)
        Me.GroupBox3.TabIndex = 5
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Faseverschil (in graden)"
        '
        'gr5
        '
        Me.gr5.Location = New System.Drawing.Point(240, 24)
        Me.gr5.Name = "gr5"
        Me.gr5.Size = New System.Drawing.Size(48, 16)
        Me.gr5.TabIndex = 4
        Me.gr5.Text = "180"
        '
        'gr4
        '
        Me.gr4.Location = New System.Drawing.Point(184, 24)
        Me.gr4.Name = "gr4"
        Me.gr4.Size = New System.Drawing.Size(48, 16)
        Me.gr4.TabIndex = 3
        Me.gr4.Text = "135"
        '
        'gr3
        '
        Me.gr3.Location = New System.Drawing.Point(128, 24)
        Me.gr3.Name = "gr3"
        Me.gr3.Size = New System.Drawing.Size(48, 16)
        Me.gr3.TabIndex = 2
        Me.gr3.Text = "90"
        '
        'gr2
        '
        Me.gr2.Location = New System.Drawing.Point(72, 24)
        Me.gr2.Name = "gr2"
        Me.gr2.Size = New System.Drawing.Size(48, 16)
        Me.gr2.TabIndex = 1
        Me.gr2.Text = "45"
        '
        'gr1
        '
        Me.gr1.Location = New System.Drawing.Point(16, 24)
        Me.gr1.Name = "gr1"
        Me.gr1.Size = New System.Drawing.Size(40, 16)
        Me.gr1.TabIndex = 0
        Me.gr1.Text = "0"
        '
        'doek
        '
        Me.doek.Location = New System.Drawing.Point(311, 12)
        Me.doek.Name = "doek"
        Me.doek.Size = New System.Drawing.Size(209, 258)
        Me.doek.TabIndex = 6
        Me.doek.TabStop = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(15, 216)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(137, 53)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = "Start"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(167, 216)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(137, 53)
        Me.Button2.TabIndex = 8
        Me.Button2.Text = "Stop"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'LissajousForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(536, 282)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.doek)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "LissajousForm"
        Me.Text = "Lissajous"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.doek, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region
End Class
