Imports Sunny.UI

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits Sunny.UI.UIForm

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    'Form 重写 Dispose，以清理组件列表。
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

    '注意: 以下过程是 Windows 窗体设计器所必需的
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.UiLabel1 = New Sunny.UI.UILabel()
        Me.UiTextBox1 = New Sunny.UI.UITextBox()
        Me.UiButton1 = New Sunny.UI.UIButton()
        Me.UiGroupBox1 = New Sunny.UI.UIGroupBox()
        Me.UiGroupBox2 = New Sunny.UI.UIGroupBox()
        Me.UiGroupBox3 = New Sunny.UI.UIGroupBox()
        Me.UiLabel4 = New Sunny.UI.UILabel()
        Me.UiButton2 = New Sunny.UI.UIButton()
        Me.UiButton3 = New Sunny.UI.UIButton()
        Me.UiButton4 = New Sunny.UI.UIButton()
        Me.UiLabel14 = New Sunny.UI.UILabel()
        Me.UiLabel5 = New Sunny.UI.UILabel()
        Me.UiLabel3 = New Sunny.UI.UILabel()
        Me.UiLabel2 = New Sunny.UI.UILabel()
        Me.UiLabel6 = New Sunny.UI.UILabel()
        Me.UiTextBox2 = New Sunny.UI.UITextBox()
        Me.UiLabel7 = New Sunny.UI.UILabel()
        Me.UiTextBox3 = New Sunny.UI.UITextBox()
        Me.UiLabel8 = New Sunny.UI.UILabel()
        Me.UiTextBox4 = New Sunny.UI.UITextBox()
        Me.UiLabel9 = New Sunny.UI.UILabel()
        Me.UiTextBox5 = New Sunny.UI.UITextBox()
        Me.UiLabel10 = New Sunny.UI.UILabel()
        Me.UiTextBox6 = New Sunny.UI.UITextBox()
        Me.UiLabel11 = New Sunny.UI.UILabel()
        Me.UiTextBox7 = New Sunny.UI.UITextBox()
        Me.UiLabel12 = New Sunny.UI.UILabel()
        Me.UiTextBox8 = New Sunny.UI.UITextBox()
        Me.UiLabel13 = New Sunny.UI.UILabel()
        Me.UiTextBox9 = New Sunny.UI.UITextBox()
        Me.UiGroupBox1.SuspendLayout()
        Me.UiGroupBox2.SuspendLayout()
        Me.UiGroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'UiLabel1
        '
        Me.UiLabel1.Location = New System.Drawing.Point(12, 12)
        Me.UiLabel1.Name = "UiLabel1"
        Me.UiLabel1.Size = New System.Drawing.Size(100, 23)
        Me.UiLabel1.TabIndex = 0
        Me.UiLabel1.Text = "UiLabel1"
        '
        'UiTextBox1
        '
        Me.UiTextBox1.Location = New System.Drawing.Point(120, 12)
        Me.UiTextBox1.Name = "UiTextBox1"
        Me.UiTextBox1.Size = New System.Drawing.Size(300, 23)
        Me.UiTextBox1.TabIndex = 1
        Me.UiTextBox1.Text = "UiTextBox1"
        '
        'UiButton1
        '
        Me.UiButton1.Location = New System.Drawing.Point(430, 11)
        Me.UiButton1.Name = "UiButton1"
        Me.UiButton1.Size = New System.Drawing.Size(100, 25)
        Me.UiButton1.TabIndex = 2
        Me.UiButton1.Text = "UiButton1"
        '
        'UiGroupBox1
        '
        Me.UiGroupBox1.Controls.Add(Me.UiLabel5)
        Me.UiGroupBox1.Controls.Add(Me.UiLabel3)
        Me.UiGroupBox1.Controls.Add(Me.UiLabel2)
        Me.UiGroupBox1.Location = New System.Drawing.Point(12, 45)
        Me.UiGroupBox1.Name = "UiGroupBox1"
        Me.UiGroupBox1.Size = New System.Drawing.Size(610, 60)
        Me.UiGroupBox1.TabIndex = 3
        Me.UiGroupBox1.Text = "UiGroupBox1"
        '
        'UiGroupBox2
        '
        Me.UiGroupBox2.Controls.Add(Me.UiLabel6)
        Me.UiGroupBox2.Controls.Add(Me.UiTextBox2)
        Me.UiGroupBox2.Controls.Add(Me.UiLabel7)
        Me.UiGroupBox2.Controls.Add(Me.UiTextBox3)
        Me.UiGroupBox2.Controls.Add(Me.UiLabel8)
        Me.UiGroupBox2.Controls.Add(Me.UiTextBox4)
        Me.UiGroupBox2.Controls.Add(Me.UiLabel9)
        Me.UiGroupBox2.Controls.Add(Me.UiTextBox5)
        Me.UiGroupBox2.Location = New System.Drawing.Point(12, 115)
        Me.UiGroupBox2.Name = "UiGroupBox2"
        Me.UiGroupBox2.Size = New System.Drawing.Size(300, 160)
        Me.UiGroupBox2.TabIndex = 4
        Me.UiGroupBox2.Text = "UiGroupBox2"
        '
        'UiGroupBox3
        '
        Me.UiGroupBox3.Controls.Add(Me.UiLabel10)
        Me.UiGroupBox3.Controls.Add(Me.UiTextBox6)
        Me.UiGroupBox3.Controls.Add(Me.UiLabel11)
        Me.UiGroupBox3.Controls.Add(Me.UiTextBox7)
        Me.UiGroupBox3.Controls.Add(Me.UiLabel12)
        Me.UiGroupBox3.Controls.Add(Me.UiTextBox8)
        Me.UiGroupBox3.Controls.Add(Me.UiLabel13)
        Me.UiGroupBox3.Controls.Add(Me.UiTextBox9)
        Me.UiGroupBox3.Location = New System.Drawing.Point(322, 115)
        Me.UiGroupBox3.Name = "UiGroupBox3"
        Me.UiGroupBox3.Size = New System.Drawing.Size(300, 160)
        Me.UiGroupBox3.TabIndex = 5
        Me.UiGroupBox3.Text = "UiGroupBox3"
        '
        'UiLabel4
        '
        Me.UiLabel4.Location = New System.Drawing.Point(12, 285)
        Me.UiLabel4.Name = "UiLabel4"
        Me.UiLabel4.Size = New System.Drawing.Size(100, 23)
        Me.UiLabel4.TabIndex = 6
        Me.UiLabel4.Text = "UiLabel4"
        '
        'UiButton2
        '
        Me.UiButton2.Location = New System.Drawing.Point(120, 284)
        Me.UiButton2.Name = "UiButton2"
        Me.UiButton2.Size = New System.Drawing.Size(100, 25)
        Me.UiButton2.TabIndex = 7
        Me.UiButton2.Text = "UiButton2"
        '
        'UiButton3
        '
        Me.UiButton3.Location = New System.Drawing.Point(230, 284)
        Me.UiButton3.Name = "UiButton3"
        Me.UiButton3.Size = New System.Drawing.Size(100, 25)
        Me.UiButton3.TabIndex = 8
        Me.UiButton3.Text = "UiButton3"
        '
        'UiButton4
        '
        Me.UiButton4.Location = New System.Drawing.Point(340, 284)
        Me.UiButton4.Name = "UiButton4"
        Me.UiButton4.Size = New System.Drawing.Size(100, 25)
        Me.UiButton4.TabIndex = 9
        Me.UiButton4.Text = "UiButton4"
        '
        'UiLabel14
        '
        Me.UiLabel14.Location = New System.Drawing.Point(12, 320)
        Me.UiLabel14.Name = "UiLabel14"
        Me.UiLabel14.Size = New System.Drawing.Size(300, 23)
        Me.UiLabel14.TabIndex = 10
        Me.UiLabel14.Text = "UiLabel14"
        '
        'UiLabel5
        '
        Me.UiLabel5.Location = New System.Drawing.Point(10, 25)
        Me.UiLabel5.Name = "UiLabel5"
        Me.UiLabel5.Size = New System.Drawing.Size(180, 23)
        Me.UiLabel5.TabIndex = 0
        Me.UiLabel5.Text = "UiLabel5"
        '
        'UiLabel3
        '
        Me.UiLabel3.Location = New System.Drawing.Point(210, 25)
        Me.UiLabel3.Name = "UiLabel3"
        Me.UiLabel3.Size = New System.Drawing.Size(180, 23)
        Me.UiLabel3.TabIndex = 1
        Me.UiLabel3.Text = "UiLabel3"
        '
        'UiLabel2
        '
        Me.UiLabel2.Location = New System.Drawing.Point(410, 25)
        Me.UiLabel2.Name = "UiLabel2"
        Me.UiLabel2.Size = New System.Drawing.Size(180, 23)
        Me.UiLabel2.TabIndex = 2
        Me.UiLabel2.Text = "UiLabel2"
        '
        'UiLabel6
        '
        Me.UiLabel6.Location = New System.Drawing.Point(10, 25)
        Me.UiLabel6.Name = "UiLabel6"
        Me.UiLabel6.Size = New System.Drawing.Size(90, 23)
        Me.UiLabel6.TabIndex = 0
        Me.UiLabel6.Text = "UiLabel6"
        '
        'UiTextBox2
        '
        Me.UiTextBox2.Location = New System.Drawing.Point(110, 25)
        Me.UiTextBox2.Name = "UiTextBox2"
        Me.UiTextBox2.Size = New System.Drawing.Size(180, 23)
        Me.UiTextBox2.TabIndex = 1
        Me.UiTextBox2.Text = "UiTextBox2"
        '
        'UiLabel7
        '
        Me.UiLabel7.Location = New System.Drawing.Point(10, 55)
        Me.UiLabel7.Name = "UiLabel7"
        Me.UiLabel7.Size = New System.Drawing.Size(90, 23)
        Me.UiLabel7.TabIndex = 2
        Me.UiLabel7.Text = "UiLabel7"
        '
        'UiTextBox3
        '
        Me.UiTextBox3.Location = New System.Drawing.Point(110, 55)
        Me.UiTextBox3.Name = "UiTextBox3"
        Me.UiTextBox3.Size = New System.Drawing.Size(180, 23)
        Me.UiTextBox3.TabIndex = 3
        Me.UiTextBox3.Text = "UiTextBox3"
        '
        'UiLabel8
        '
        Me.UiLabel8.Location = New System.Drawing.Point(10, 85)
        Me.UiLabel8.Name = "UiLabel8"
        Me.UiLabel8.Size = New System.Drawing.Size(90, 23)
        Me.UiLabel8.TabIndex = 4
        Me.UiLabel8.Text = "UiLabel8"
        '
        'UiTextBox4
        '
        Me.UiTextBox4.Location = New System.Drawing.Point(110, 85)
        Me.UiTextBox4.Name = "UiTextBox4"
        Me.UiTextBox4.Size = New System.Drawing.Size(180, 23)
        Me.UiTextBox4.TabIndex = 5
        Me.UiTextBox4.Text = "UiTextBox4"
        '
        'UiLabel9
        '
        Me.UiLabel9.Location = New System.Drawing.Point(10, 115)
        Me.UiLabel9.Name = "UiLabel9"
        Me.UiLabel9.Size = New System.Drawing.Size(90, 23)
        Me.UiLabel9.TabIndex = 6
        Me.UiLabel9.Text = "UiLabel9"
        '
        'UiTextBox5
        '
        Me.UiTextBox5.Location = New System.Drawing.Point(110, 115)
        Me.UiTextBox5.Name = "UiTextBox5"
        Me.UiTextBox5.Size = New System.Drawing.Size(180, 23)
        Me.UiTextBox5.TabIndex = 7
        Me.UiTextBox5.Text = "UiTextBox5"
        '
        'UiLabel10
        '
        Me.UiLabel10.Location = New System.Drawing.Point(10, 25)
        Me.UiLabel10.Name = "UiLabel10"
        Me.UiLabel10.Size = New System.Drawing.Size(90, 23)
        Me.UiLabel10.TabIndex = 0
        Me.UiLabel10.Text = "UiLabel10"
        '
        'UiTextBox6
        '
        Me.UiTextBox6.Location = New System.Drawing.Point(110, 25)
        Me.UiTextBox6.Name = "UiTextBox6"
        Me.UiTextBox6.Size = New System.Drawing.Size(180, 23)
        Me.UiTextBox6.TabIndex = 1
        Me.UiTextBox6.Text = "UiTextBox6"
        '
        'UiLabel11
        '
        Me.UiLabel11.Location = New System.Drawing.Point(10, 55)
        Me.UiLabel11.Name = "UiLabel11"
        Me.UiLabel11.Size = New System.Drawing.Size(90, 23)
        Me.UiLabel11.TabIndex = 2
        Me.UiLabel11.Text = "UiLabel11"
        '
        'UiTextBox7
        '
        Me.UiTextBox7.Location = New System.Drawing.Point(110, 55)
        Me.UiTextBox7.Name = "UiTextBox7"
        Me.UiTextBox7.Size = New System.Drawing.Size(180, 23)
        Me.UiTextBox7.TabIndex = 3
        Me.UiTextBox7.Text = "UiTextBox7"
        '
        'UiLabel12
        '
        Me.UiLabel12.Location = New System.Drawing.Point(10, 85)
        Me.UiLabel12.Name = "UiLabel12"
        Me.UiLabel12.Size = New System.Drawing.Size(90, 23)
        Me.UiLabel12.TabIndex = 4
        Me.UiLabel12.Text = "UiLabel12"
        '
        'UiTextBox8
        '
        Me.UiTextBox8.Location = New System.Drawing.Point(110, 85)
        Me.UiTextBox8.Name = "UiTextBox8"
        Me.UiTextBox8.Size = New System.Drawing.Size(180, 23)
        Me.UiTextBox8.TabIndex = 5
        Me.UiTextBox8.Text = "UiTextBox8"
        '
        'UiLabel13
        '
        Me.UiLabel13.Location = New System.Drawing.Point(10, 115)
        Me.UiLabel13.Name = "UiLabel13"
        Me.UiLabel13.Size = New System.Drawing.Size(90, 23)
        Me.UiLabel13.TabIndex = 6
        Me.UiLabel13.Text = "UiLabel13"
        '
        'UiTextBox9
        '
        Me.UiTextBox9.Location = New System.Drawing.Point(110, 115)
        Me.UiTextBox9.Name = "UiTextBox9"
        Me.UiTextBox9.Size = New System.Drawing.Size(180, 23)
        Me.UiTextBox9.TabIndex = 7
        Me.UiTextBox9.Text = "UiTextBox9"
        '
        'Form1
        '
        Me.ClientSize = New System.Drawing.Size(634, 355)
        Me.Controls.Add(Me.UiLabel1)
        Me.Controls.Add(Me.UiTextBox1)
        Me.Controls.Add(Me.UiButton1)
        Me.Controls.Add(Me.UiGroupBox1)
        Me.Controls.Add(Me.UiGroupBox2)
        Me.Controls.Add(Me.UiGroupBox3)
        Me.Controls.Add(Me.UiLabel4)
        Me.Controls.Add(Me.UiButton2)
        Me.Controls.Add(Me.UiButton3)
        Me.Controls.Add(Me.UiButton4)
        Me.Controls.Add(Me.UiLabel14)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.UiGroupBox1.ResumeLayout(False)
        Me.UiGroupBox2.ResumeLayout(False)
        Me.UiGroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents UiLabel1 As UILabel
    Friend WithEvents UiTextBox1 As UITextBox
    Friend WithEvents UiButton1 As UIButton
    Friend WithEvents UiGroupBox1 As UIGroupBox
    Friend WithEvents UiLabel5 As UILabel
    Friend WithEvents UiLabel3 As UILabel
    Friend WithEvents UiLabel2 As UILabel
    Friend WithEvents UiGroupBox2 As UIGroupBox
    Friend WithEvents UiTextBox5 As UITextBox
    Friend WithEvents UiTextBox4 As UITextBox
    Friend WithEvents UiTextBox3 As UITextBox
    Friend WithEvents UiTextBox2 As UITextBox
    Friend WithEvents UiLabel9 As UILabel
    Friend WithEvents UiLabel8 As UILabel
    Friend WithEvents UiLabel7 As UILabel
    Friend WithEvents UiLabel6 As UILabel
    Friend WithEvents UiGroupBox3 As UIGroupBox
    Friend WithEvents UiTextBox6 As UITextBox
    Friend WithEvents UiTextBox7 As UITextBox
    Friend WithEvents UiTextBox8 As UITextBox
    Friend WithEvents UiTextBox9 As UITextBox
    Friend WithEvents UiLabel10 As UILabel
    Friend WithEvents UiLabel11 As UILabel
    Friend WithEvents UiLabel12 As UILabel
    Friend WithEvents UiLabel13 As UILabel
    Friend WithEvents UiLabel4 As UILabel
    Friend WithEvents UiButton2 As UIButton
    Friend WithEvents UiButton3 As UIButton
    Friend WithEvents UiButton4 As UIButton
    Friend WithEvents UiLabel14 As UILabel

End Class
