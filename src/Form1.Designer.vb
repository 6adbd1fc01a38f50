<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnGenerateEnc = New System.Windows.Forms.Button()
        Me.tbResult = New System.Windows.Forms.TextBox()
        Me.tbKey = New System.Windows.Forms.TextBox()
        Me.tbText = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.btnGenerateDec = New System.Windows.Forms.Button()
        Me.tbResult2 = New System.Windows.Forms.TextBox()
        Me.tbKey2 = New System.Windows.Forms.TextBox()
        Me.tbText2 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnGenerateEnc)
        Me.GroupBox1.Controls.Add(Me.tbResult)
        Me.GroupBox1.Controls.Add(Me.tbKey)
        Me.GroupBox1.Controls.Add(Me.tbText)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 25)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(290, 100)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Encryptor :"
        '
        'btnGenerateEnc
        '
        Me.btnGenerateEnc.Location = New System.Drawing.Point(193, 25)
        Me.btnGenerateEnc.Name = "btnGenerateEnc"
        Me.btnGenerateEnc.Size = New System.Drawing.Size(75, 23)
        Me.btnGenerateEnc.TabIndex = 7
        Me.btnGenerateEnc.Text = "Encrypt"
        Me.btnGenerateEnc.UseVisualStyleBackColor = True
        '
        'tbResult
        '
        Me.tbResult.Location = New System.Drawing.Point(68, 72)
        Me.tbResult.Name = "tbResult"
        Me.tbResult.Size = New System.Drawing.Size(100, 20)
        Me.tbResult.TabIndex = 6
        '
        'tbKey
        '
        Me.tbKey.Location = New System.Drawing.Point(68, 49)
        Me.tbKey.Name = "tbKey"
        Me.tbKey.Size = New System.Drawing.Size(100, 20)
        Me.tbKey.TabIndex = 5
        '
        'tbText
        '
        Me.tbText.Location = New System.Drawing.Point(68, 25)
        Me.tbText.Name = "tbText"
        Me.tbText.Size = New System.Drawing.Size(100, 20)
        Me.tbText.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(9, 75)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(43, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Result :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(21, 49)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(31, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Key :"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(18, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(34, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Text :"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnGenerateDec)
        Me.GroupBox2.Controls.Add(Me.tbResult2)
        Me.GroupBox2.Controls.Add(Me.tbKey2)
        Me.GroupBox2.Controls.Add(Me.tbText2)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 150)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(290, 100)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Decryptor :"
        '
        'btnGenerateDec
        '
        Me.btnGenerateDec.Location = New System.Drawing.Point(193, 25)
        Me.btnGenerateDec.Name = "btnGenerateDec"
        Me.btnGenerateDec.Size = New System.Drawing.Size(75, 23)
        Me.btnGenerateDec.TabIndex = 7
        Me.btnGenerateDec.Text = "Decrypt"
        Me.btnGenerateDec.UseVisualStyleBackColor = True
        '
        'tbResult2
        '
        Me.tbResult2.Location = New System.Drawing.Point(68, 72)
        Me.tbResult2.Name = "tbResult2"
        Me.tbResult2.Size = New System.Drawing.Size(100, 20)
        Me.tbResult2.TabIndex = 6
        '
        'tbKey2
        '
        Me.tbKey2.Location = New System.Drawing.Point(68, 49)
        Me.tbKey2.Name = "tbKey2"
        Me.tbKey2.Size = New System.Drawing.Size(100, 20)
        Me.tbKey2.TabIndex = 5
        '
        'tbText2
        '
        Me.tbText2.Location = New System.Drawing.Point(68, 25)
        Me.tbText2.Name = "tbText2"
        Me.tbText2.Size = New System.Drawing.Size(100, 20)
        Me.tbText2.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(9, 75)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(43, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Result :"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(21, 49)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(31, 13)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "Key :"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(18, 25)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(34, 13)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Text :"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(566, 262)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Text = "XML ENCRYPTOR & DECRYPTOR"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnGenerateEnc As System.Windows.Forms.Button
    Friend WithEvents tbResult As System.Windows.Forms.TextBox
    Friend WithEvents tbKey As System.Windows.Forms.TextBox
    Friend WithEvents tbText As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnGenerateDec As System.Windows.Forms.Button
    Friend WithEvents tbResult2 As System.Windows.Forms.TextBox
    Friend WithEvents tbKey2 As System.Windows.Forms.TextBox
    Friend WithEvents tbText2 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label

End Class
