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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.n2 = New System.Windows.Forms.Label
        Me.n3 = New System.Windows.Forms.Label
        Me.n1 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Btnadmin = New System.Windows.Forms.Button
        Me.Groupadmin = New System.Windows.Forms.GroupBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Radio1 = New System.Windows.Forms.RadioButton
        Me.Radio2 = New System.Windows.Forms.RadioButton
        Me.Radio3 = New System.Windows.Forms.RadioButton
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Txtbast = New System.Windows.Forms.TextBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Txtmaqam = New System.Windows.Forms.TextBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Txtadd = New System.Windows.Forms.TextBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.addrnd = New System.Windows.Forms.RadioButton
        Me.addhide = New System.Windows.Forms.RadioButton
        Me.addshow = New System.Windows.Forms.RadioButton
        Me.Label2 = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Btnan = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Groupadmin.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.SuspendLayout()
        '
        'n2
        '
        Me.n2.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.n2.BackColor = System.Drawing.Color.Transparent
        Me.n2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        resources.ApplyResources(Me.n2, "n2")
        Me.n2.Name = "n2"
        '
        'n3
        '
        Me.n3.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.n3, "n3")
        Me.n3.Name = "n3"
        Me.n3.UseCompatibleTextRendering = True
        '
        'n1
        '
        resources.ApplyResources(Me.n1, "n1")
        Me.n1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.n1.Name = "n1"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'Button1
        '
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        resources.ApplyResources(Me.Button2, "Button2")
        Me.Button2.Name = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Btnadmin
        '
        resources.ApplyResources(Me.Btnadmin, "Btnadmin")
        Me.Btnadmin.Name = "Btnadmin"
        Me.Btnadmin.UseVisualStyleBackColor = True
        '
        'Groupadmin
        '
        Me.Groupadmin.Controls.Add(Me.Label2)
        Me.Groupadmin.Controls.Add(Me.GroupBox5)
        Me.Groupadmin.Controls.Add(Me.GroupBox4)
        Me.Groupadmin.Controls.Add(Me.GroupBox3)
        Me.Groupadmin.Controls.Add(Me.GroupBox2)
        Me.Groupadmin.Controls.Add(Me.GroupBox1)
        resources.ApplyResources(Me.Groupadmin, "Groupadmin")
        Me.Groupadmin.Name = "Groupadmin"
        Me.Groupadmin.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Radio3)
        Me.GroupBox1.Controls.Add(Me.Radio2)
        Me.GroupBox1.Controls.Add(Me.Radio1)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'Radio1
        '
        resources.ApplyResources(Me.Radio1, "Radio1")
        Me.Radio1.Checked = True
        Me.Radio1.Name = "Radio1"
        Me.Radio1.TabStop = True
        Me.Radio1.UseVisualStyleBackColor = True
        '
        'Radio2
        '
        resources.ApplyResources(Me.Radio2, "Radio2")
        Me.Radio2.Name = "Radio2"
        Me.Radio2.UseVisualStyleBackColor = True
        '
        'Radio3
        '
        resources.ApplyResources(Me.Radio3, "Radio3")
        Me.Radio3.Name = "Radio3"
        Me.Radio3.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Txtbast)
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'Txtbast
        '
        resources.ApplyResources(Me.Txtbast, "Txtbast")
        Me.Txtbast.Name = "Txtbast"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Txtmaqam)
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        '
        'Txtmaqam
        '
        resources.ApplyResources(Me.Txtmaqam, "Txtmaqam")
        Me.Txtmaqam.Name = "Txtmaqam"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Txtadd)
        resources.ApplyResources(Me.GroupBox4, "GroupBox4")
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.TabStop = False
        '
        'Txtadd
        '
        resources.ApplyResources(Me.Txtadd, "Txtadd")
        Me.Txtadd.Name = "Txtadd"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.addrnd)
        Me.GroupBox5.Controls.Add(Me.addhide)
        Me.GroupBox5.Controls.Add(Me.addshow)
        resources.ApplyResources(Me.GroupBox5, "GroupBox5")
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.TabStop = False
        '
        'addrnd
        '
        resources.ApplyResources(Me.addrnd, "addrnd")
        Me.addrnd.Name = "addrnd"
        Me.addrnd.UseVisualStyleBackColor = True
        '
        'addhide
        '
        resources.ApplyResources(Me.addhide, "addhide")
        Me.addhide.Name = "addhide"
        Me.addhide.UseVisualStyleBackColor = True
        '
        'addshow
        '
        resources.ApplyResources(Me.addshow, "addshow")
        Me.addshow.Checked = True
        Me.addshow.Name = "addshow"
        Me.addshow.TabStop = True
        Me.addshow.UseVisualStyleBackColor = True
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Name = "Label2"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Button3)
        Me.GroupBox6.Controls.Add(Me.Label7)
        Me.GroupBox6.Controls.Add(Me.LinkLabel2)
        Me.GroupBox6.Controls.Add(Me.Label6)
        Me.GroupBox6.Controls.Add(Me.LinkLabel1)
        Me.GroupBox6.Controls.Add(Me.Label5)
        Me.GroupBox6.Controls.Add(Me.Label4)
        Me.GroupBox6.Controls.Add(Me.Label3)
        resources.ApplyResources(Me.GroupBox6, "GroupBox6")
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.TabStop = False
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'LinkLabel1
        '
        resources.ApplyResources(Me.LinkLabel1, "LinkLabel1")
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.TabStop = True
        '
        'LinkLabel2
        '
        resources.ApplyResources(Me.LinkLabel2, "LinkLabel2")
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.TabStop = True
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'Btnan
        '
        resources.ApplyResources(Me.Btnan, "Btnan")
        Me.Btnan.Name = "Btnan"
        Me.Btnan.UseVisualStyleBackColor = True
        '
        'Button3
        '
        resources.ApplyResources(Me.Button3, "Button3")
        Me.Button3.Name = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Form1
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.Btnan)
        Me.Controls.Add(Me.Groupadmin)
        Me.Controls.Add(Me.Btnadmin)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.n2)
        Me.Controls.Add(Me.n1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.n3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Form1"
        Me.Groupadmin.ResumeLayout(False)
        Me.Groupadmin.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents n2 As System.Windows.Forms.Label
    Friend WithEvents n3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents n1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Btnadmin As System.Windows.Forms.Button
    Friend WithEvents Groupadmin As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Radio2 As System.Windows.Forms.RadioButton
    Friend WithEvents Radio1 As System.Windows.Forms.RadioButton
    Friend WithEvents Radio3 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Txtmaqam As System.Windows.Forms.TextBox
    Friend WithEvents Txtbast As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Txtadd As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents addrnd As System.Windows.Forms.RadioButton
    Friend WithEvents addhide As System.Windows.Forms.RadioButton
    Friend WithEvents addshow As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Btnan As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button

End Class
