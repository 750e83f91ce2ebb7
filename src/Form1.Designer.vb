Imports Sunny.UI

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits Sunny.UI.UIForm

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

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
