' Fills a text box from an appSettings value when the form loads, and on button click reads a
' custom configuration section and copies its name, gender flag, birthday, phone and email into
' the form's controls.
Imports System.Configuration
Imports Calsalia.Configuration

Public Class Form1

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' When the "calsalia" key is missing, AppSettings returns Nothing and ToString throws.
        Me.TextBox1.Text = ConfigurationManager.AppSettings("calsalia").ToString

    End Sub

    Private Sub btnGetinfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetinfo.Click

        ' GetSection returns Nothing when "calsalia" is not declared, so the reads below would
        ' throw.
        Dim _CalsaliaConfiguration As CalsaliaConfigurationSection = CType(ConfigurationManager.GetSection("calsalia"), CalsaliaConfigurationSection)
        Dim _NameValue As String
        Dim _isManValue As Boolean
        Dim _BirthdayValue As Date
        Dim _PhoneValue As String
        Dim _EmailValue As String

        _NameValue = _CalsaliaConfiguration.NameValue()
        _isManValue = _CalsaliaConfiguration.isManValue()
        _BirthdayValue = _CalsaliaConfiguration.BirthdayValue()
        ' Phone and email come from a nested element, which is fetched separately for each of the
        ' two reads.
        _PhoneValue = _CalsaliaConfiguration.CalsaliaElementValue().PhoneValue
        _EmailValue = _CalsaliaConfiguration.CalsaliaElementValue().EmailValue


        txtName.Text = _NameValue

        ' A False flag checks the woman option, so one of the two buttons is always set.
        If _isManValue = True Then
            rdoMan.Checked = True
        Else
            rdoWoman.Checked = True
        End If

        ' Gives a zero-padded year-month-day string and drops any time-of-day part.
        txtBirthday.Text = _BirthdayValue.ToString("yyyy-MM-dd")
        txtPhone.Text = _PhoneValue
        txtEmail.Text = _EmailValue

    End Sub
End Class
