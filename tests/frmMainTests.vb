''' <summary>
''' Drives frmMain by control name: ClickOK shows a new form, enters a birthday, clicks OK and
''' returns the list items for the tests to check.
''' </summary>
Public Class frmMainTests
    Private Function ClickOK(strBirthday As String) As ListBox.ObjectCollection
        Dim frm As New frmMain
        frm.Show()
        frm.Controls("txtBirthday").Text = strBirthday
        DirectCast(frm.Controls("btnOK"), Button).PerformClick()
        Return DirectCast(frm.Controls("lstDateInfo"), ListBox).Items
    End Function

    <Fact>
    Public Sub OKListsTheBirthdaysDates()
        ' Elapsed days since the birthday, used both as an expected item and to project the same
        ' span forward from today.
        Dim lngDays As Long = (Today - #3/15/1990#).Days
        Assert.Equal(New Object() {#3/15/1990#, Today, FormatDateTime(Today, DateFormat.LongDate), lngDays, Today.AddDays(lngDays)},
                     ClickOK("03/15/1990").Cast(Of Object).ToArray())
    End Sub

    <Fact>
    Public Sub OKWithAnEmptyBirthdayShowsAMessageAndListsNothing()
        Dim blnShown As Boolean
        ' Every 200 ms, closes the first open form that isn't frmMain and records that it
        ' appeared, so the click can finish.
        Dim tmrClose As New Timer With {.Interval = 200, .Enabled = True}
        AddHandler tmrClose.Tick, Sub()
                                      For Each frm As Form In Application.OpenForms
                                          If Not TypeOf frm Is frmMain Then blnShown = True : frm.Close() : Exit For
                                      Next
                                  End Sub
        Assert.Empty(ClickOK(""))
        tmrClose.Dispose()
        Assert.True(blnShown)
    End Sub
End Class
