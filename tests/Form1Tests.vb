Imports Xunit

Public Class Form1Tests

    <Fact>
    Public Sub CategoryGivesRetentionAndDisposalYear()
        Using form As New Form1()
            form.Daibunrui_ComboBox2.Text = "設計"
            Assert.Equal("10", form.HozonNen_TextBox18.Text)
            Assert.Equal((Date.Now.Year + 10).ToString(), form.Haikiyotei_TextBox19.Text)
        End Using
    End Sub
End Class
