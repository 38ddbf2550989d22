Imports System.Windows.Forms
Imports Custom_ConfigurationTest
Imports Xunit

Public Class Form1Tests

    <Fact>
    Public Sub LoadShowsTheCalsaliaAppSetting()
        Using form As New Form1()
            ' Show raises the form's Load event, so the text box is filled before the assertion
            ' reads it.
            form.Show()
            ' The Controls key lookup finds only direct children of the form by name.
            Assert.Equal("Hello from appSettings", form.Controls("TextBox1").Text)
        End Using
    End Sub

    <Fact>
    Public Sub GetInfoFillsTheFormFromTheSection()
        Using form As New Form1()
            ' The form is shown first because PerformClick does nothing on a control that cannot
            ' be selected.
            form.Show()
            CType(form.Controls("btnGetinfo"), Button).PerformClick()

            Assert.Equal("Sample User", form.Controls("txtName").Text)
            Assert.True(CType(form.Controls("rdoMan"), RadioButton).Checked)
            ' The expected birthday text is in year-month-day form.
            Assert.Equal("1985-03-07", form.Controls("txtBirthday").Text)
            Assert.Equal("010-1234-5678", form.Controls("txtPhone").Text)
            Assert.Equal("sample.user@example.com", form.Controls("txtEmail").Text)
        End Using
    End Sub
End Class
