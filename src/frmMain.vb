''' <summary>
''' Checks the typed birthday, then lists it, today in two formats, the days from birthday to today,
''' and today moved ahead by that many days.
''' </summary>
Public Class frmMain
    Private Sub btnOK_Click(sender As System.Object, _
        e As System.EventArgs) Handles btnOK.Click
        Dim datBirthday As Date = #12/16/1986#

        ' The check must come first so that the conversion below cannot fail on bad text.
        If Not IsDate(txtBirthday.Text) Then
            MsgBox("Please enter a valid date.")
            Exit Sub
        End If
        datBirthday = txtBirthday.Text
        lstDateInfo.Items.Add(datBirthday)

        lstDateInfo.Items.Add(Today)

        lstDateInfo.Items.Add(FormatDateTime(Today, _
            DateFormat.LongDate))

        Dim lngDiff As Long

        ' Negative for a date after today.
        lngDiff = DateDiff(DateInterval.Day, datBirthday, Today)

        lstDateInfo.Items.Add(lngDiff)

        ' A birthday 10 days ago gives 10, so this shows the date 10 days from today.
        lstDateInfo.Items.Add(Today.AddDays(lngDiff))
    End Sub
End Class
