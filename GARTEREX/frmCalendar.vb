''' <summary>
''' Modal date picker. It opens on LastDate, which is also the last date allowed; FirstDate, when
''' given, is the first. OK puts the chosen date in CalendarDay as M/d/yyyy.
''' </summary>
Public Class frmCalendar

    Public Sub New(ByVal LastDate As Date, Optional ByVal FirstDate As Date = Nothing)
        MyBase.New()
        InitializeComponent()
        If FirstDate <> Nothing Then Calendar.MinDate = FirstDate
        Calendar.MaxDate = LastDate
        Calendar.SetDate(LastDate)
        If AppInfo.Language = EngLang Then
            Me.Text = "Calendar"
            cmdOK.Text = "OK"
            cmdCancel.Text = "Cancel"
        End If
    End Sub

    Private Sub cmdOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        CalendarDay = Format(Calendar.SelectionStart, "M/d/yyyy")
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

End Class
