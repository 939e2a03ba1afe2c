<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.label2 = New System.Windows.Forms.Label()
        Me.label1 = New System.Windows.Forms.Label()
        Me.lbmiyangin = New System.Windows.Forms.Label()
        Me.button3 = New System.Windows.Forms.Button()
        Me.lbmoadels = New System.Windows.Forms.Label()
        Me.lbnames = New System.Windows.Forms.Label()
        Me.button2 = New System.Windows.Forms.Button()
        Me.lbnums = New System.Windows.Forms.Label()
        Me.tbsearch = New System.Windows.Forms.TextBox()
        Me.button1 = New System.Windows.Forms.Button()
        Me.lbmoadel = New System.Windows.Forms.Label()
        Me.textBox3 = New System.Windows.Forms.TextBox()
        Me.lbnum = New System.Windows.Forms.Label()
        Me.textBox2 = New System.Windows.Forms.TextBox()
        Me.lbname = New System.Windows.Forms.Label()
        Me.textBox1 = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'label2
        '
        Me.label2.AutoSize = True
        Me.label2.Location = New System.Drawing.Point(239, 238)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(30, 13)
        Me.label2.TabIndex = 31
        Me.label2.Text = "معدل"
        '
        'label1
        '
        Me.label1.AutoSize = True
        Me.label1.Location = New System.Drawing.Point(392, 238)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(20, 13)
        Me.label1.TabIndex = 30
        Me.label1.Text = "نام"
        '
        'lbmiyangin
        '
        Me.lbmiyangin.AutoSize = True
        Me.lbmiyangin.Location = New System.Drawing.Point(230, 286)
        Me.lbmiyangin.Name = "lbmiyangin"
        Me.lbmiyangin.Size = New System.Drawing.Size(30, 13)
        Me.lbmiyangin.TabIndex = 29
        Me.lbmiyangin.Text = "معدل"
        '
        'button3
        '
        Me.button3.Location = New System.Drawing.Point(311, 282)
        Me.button3.Name = "button3"
        Me.button3.Size = New System.Drawing.Size(101, 20)
        Me.button3.TabIndex = 28
        Me.button3.Text = "میانگین"
        Me.button3.UseVisualStyleBackColor = True
        '
        'lbmoadels
        '
        Me.lbmoadels.AutoSize = True
        Me.lbmoadels.Location = New System.Drawing.Point(164, 238)
        Me.lbmoadels.Name = "lbmoadels"
        Me.lbmoadels.Size = New System.Drawing.Size(10, 13)
        Me.lbmoadels.TabIndex = 27
        Me.lbmoadels.Text = " "
        '
        'lbnames
        '
        Me.lbnames.AutoSize = True
        Me.lbnames.Location = New System.Drawing.Point(349, 238)
        Me.lbnames.Name = "lbnames"
        Me.lbnames.Size = New System.Drawing.Size(0, 13)
        Me.lbnames.TabIndex = 26
        '
        'button2
        '
        Me.button2.Location = New System.Drawing.Point(101, 176)
        Me.button2.Name = "button2"
        Me.button2.Size = New System.Drawing.Size(101, 20)
        Me.button2.TabIndex = 25
        Me.button2.Text = "seach"
        Me.button2.UseVisualStyleBackColor = True
        '
        'lbnums
        '
        Me.lbnums.AutoSize = True
        Me.lbnums.Location = New System.Drawing.Point(339, 179)
        Me.lbnums.Name = "lbnums"
        Me.lbnums.Size = New System.Drawing.Size(87, 13)
        Me.lbnums.TabIndex = 24
        Me.lbnums.Text = "شماره دانشجوئی"
        '
        'tbsearch
        '
        Me.tbsearch.Location = New System.Drawing.Point(233, 176)
        Me.tbsearch.Name = "tbsearch"
        Me.tbsearch.Size = New System.Drawing.Size(100, 20)
        Me.tbsearch.TabIndex = 23
        '
        'button1
        '
        Me.button1.Location = New System.Drawing.Point(57, 92)
        Me.button1.Name = "button1"
        Me.button1.Size = New System.Drawing.Size(101, 20)
        Me.button1.TabIndex = 22
        Me.button1.Text = "add"
        Me.button1.UseVisualStyleBackColor = True
        '
        'lbmoadel
        '
        Me.lbmoadel.AutoSize = True
        Me.lbmoadel.Location = New System.Drawing.Point(371, 95)
        Me.lbmoadel.Name = "lbmoadel"
        Me.lbmoadel.Size = New System.Drawing.Size(30, 13)
        Me.lbmoadel.TabIndex = 21
        Me.lbmoadel.Text = "معدل"
        '
        'textBox3
        '
        Me.textBox3.Location = New System.Drawing.Point(265, 92)
        Me.textBox3.Name = "textBox3"
        Me.textBox3.Size = New System.Drawing.Size(100, 20)
        Me.textBox3.TabIndex = 20
        '
        'lbnum
        '
        Me.lbnum.AutoSize = True
        Me.lbnum.Location = New System.Drawing.Point(164, 45)
        Me.lbnum.Name = "lbnum"
        Me.lbnum.Size = New System.Drawing.Size(87, 13)
        Me.lbnum.TabIndex = 19
        Me.lbnum.Text = "شماره دانشجوئی"
        '
        'textBox2
        '
        Me.textBox2.Location = New System.Drawing.Point(58, 42)
        Me.textBox2.Name = "textBox2"
        Me.textBox2.Size = New System.Drawing.Size(100, 20)
        Me.textBox2.TabIndex = 18
        '
        'lbname
        '
        Me.lbname.AutoSize = True
        Me.lbname.Location = New System.Drawing.Point(371, 42)
        Me.lbname.Name = "lbname"
        Me.lbname.Size = New System.Drawing.Size(20, 13)
        Me.lbname.TabIndex = 17
        Me.lbname.Text = "نام"
        '
        'textBox1
        '
        Me.textBox1.Location = New System.Drawing.Point(265, 39)
        Me.textBox1.Name = "textBox1"
        Me.textBox1.Size = New System.Drawing.Size(100, 20)
        Me.textBox1.TabIndex = 16
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(438, 328)
        Me.Controls.Add(Me.label2)
        Me.Controls.Add(Me.label1)
        Me.Controls.Add(Me.lbmiyangin)
        Me.Controls.Add(Me.button3)
        Me.Controls.Add(Me.lbmoadels)
        Me.Controls.Add(Me.lbnames)
        Me.Controls.Add(Me.button2)
        Me.Controls.Add(Me.lbnums)
        Me.Controls.Add(Me.tbsearch)
        Me.Controls.Add(Me.button1)
        Me.Controls.Add(Me.lbmoadel)
        Me.Controls.Add(Me.textBox3)
        Me.Controls.Add(Me.lbnum)
        Me.Controls.Add(Me.textBox2)
        Me.Controls.Add(Me.lbname)
        Me.Controls.Add(Me.textBox1)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#Region " control "
    Private WithEvents label2 As System.Windows.Forms.Label
    Private WithEvents label1 As System.Windows.Forms.Label
    Private WithEvents lbmiyangin As System.Windows.Forms.Label
    Private WithEvents button3 As System.Windows.Forms.Button
    Private WithEvents lbmoadels As System.Windows.Forms.Label
    Private WithEvents lbnames As System.Windows.Forms.Label
    Private WithEvents button2 As System.Windows.Forms.Button
    Private WithEvents lbnums As System.Windows.Forms.Label
    Private WithEvents tbsearch As System.Windows.Forms.TextBox
    Private WithEvents button1 As System.Windows.Forms.Button
    Private WithEvents lbmoadel As System.Windows.Forms.Label
    Private WithEvents textBox3 As System.Windows.Forms.TextBox
    Private WithEvents lbnum As System.Windows.Forms.Label
    Private WithEvents textBox2 As System.Windows.Forms.TextBox
    Private WithEvents lbname As System.Windows.Forms.Label
    Private WithEvents textBox1 As System.Windows.Forms.TextBox
#End Region

End Class
