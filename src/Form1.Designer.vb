Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtOutput As System.Windows.Forms.TextBox
    Friend WithEvents btnCute As System.Windows.Forms.Button
    Friend WithEvents btnUgly As System.Windows.Forms.Button
    Friend WithEvents btnNice As System.Windows.Forms.Button
    Friend WithEvents btnPretty As System.Windows.Forms.Button
    Friend WithEvents btnHandsome As System.Windows.Forms.Button
    Friend WithEvents btnClear As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtOutput = New System.Windows.Forms.TextBox()
        Me.btnCute = New System.Windows.Forms.Button()
        Me.btnUgly = New System.Windows.Forms.Button()
        Me.btnNice = New System.Windows.Forms.Button()
        Me.btnPretty = New System.Windows.Forms.Button()
        Me.btnHandsome = New System.Windows.Forms.Button()
        Me.btnClear = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(64, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(200, 32)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "What shall I say?"
        '
        'txtOutput
        '
        Me.txtOutput.Location = New System.Drawing.Point(64, 360)
        Me.txtOutput.Name = "txtOutput"
        Me.txtOutput.Size = New System.Drawing.Size(360, 34)
        Me.txtOutput.TabIndex = 1
        Me.txtOutput.Text = ""
        '
        'btnCute
        '
        Me.btnCute.Location = New System.Drawing.Point(64, 104)
        Me.btnCute.Name = "btnCute"
        Me.btnCute.Size = New System.Drawing.Size(152, 40)
        Me.btnCute.TabIndex = 2
        Me.btnCute.Text = "Cute"
        '
        'btnUgly
        '
        Me.btnUgly.Location = New System.Drawing.Point(64, 176)
        Me.btnUgly.Name = "btnUgly"
        Me.btnUgly.Size = New System.Drawing.Size(152, 40)
        Me.btnUgly.TabIndex = 3
        Me.btnUgly.Text = "Ugly"
        '
        'btnNice
        '
        Me.btnNice.Location = New System.Drawing.Point(272, 176)
        Me.btnNice.Name = "btnNice"
        Me.btnNice.Size = New System.Drawing.Size(152, 40)
        Me.btnNice.TabIndex = 4
        Me.btnNice.Text = "Nice"
        '
        'btnPretty
        '
        Me.btnPretty.Location = New System.Drawing.Point(272, 104)
        Me.btnPretty.Name = "btnPretty"
        Me.btnPretty.Size = New System.Drawing.Size(152, 40)
        Me.btnPretty.TabIndex = 5
        Me.btnPretty.Text = "Pretty"
        '
        'btnHandsome
        '
        Me.btnHandsome.Location = New System.Drawing.Point(64, 248)
        Me.btnHandsome.Name = "btnHandsome"
        Me.btnHandsome.Size = New System.Drawing.Size(152, 40)
        Me.btnHandsome.TabIndex = 6
        Me.btnHandsome.Text = "Handsome"
        '
        'btnClear
        '
        Me.btnClear.Location = New System.Drawing.Point(272, 248)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(152, 40)
        Me.btnClear.TabIndex = 7
        Me.btnClear.Text = "Clear"
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(11, 27)
        Me.ClientSize = New System.Drawing.Size(472, 427)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.btnHandsome)
        Me.Controls.Add(Me.btnPretty)
        Me.Controls.Add(Me.btnNice)
        Me.Controls.Add(Me.btnUgly)
        Me.Controls.Add(Me.btnCute)
        Me.Controls.Add(Me.txtOutput)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "Form1"
        Me.Text = "Using assignment statements"
        Me.ResumeLayout(False)

    End Sub

End Class
