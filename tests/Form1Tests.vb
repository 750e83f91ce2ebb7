Imports System.Windows.Forms
Imports Xunit

Public Class Form1Tests

    <Fact>
    Public Sub Form1HoldsEveryControlInItsContainer()
        Dim containers As New Dictionary(Of String, String()) From {
            {"Form1", {"UiLabel1", "UiTextBox1", "UiButton1", "UiGroupBox1", "UiGroupBox2", "UiGroupBox3",
                       "UiLabel4", "UiButton2", "UiButton3", "UiButton4", "UiLabel14"}},
            {"UiGroupBox1", {"UiLabel5", "UiLabel3", "UiLabel2"}},
            {"UiGroupBox2", {"UiTextBox2", "UiTextBox3", "UiTextBox4", "UiTextBox5", "UiLabel6", "UiLabel7", "UiLabel8", "UiLabel9"}},
            {"UiGroupBox3", {"UiTextBox6", "UiTextBox7", "UiTextBox8", "UiTextBox9", "UiLabel10", "UiLabel11", "UiLabel12", "UiLabel13"}}}
        Using form As New Form1()
            Dim count = 0
            For Each pair In containers
                For Each name In pair.Value
                    Dim found As Control() = form.Controls.Find(name, True)
                    Assert.Single(found)
                    Assert.Equal(pair.Key, found(0).Parent.Name)
                    Assert.StartsWith("Sunny.UI.", found(0).GetType().FullName)
                    count += 1
                Next
            Next
            Assert.Equal(30, count)
        End Using
    End Sub

End Class
