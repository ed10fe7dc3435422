Namespace CMS
''' <summary>
''' Filters for the internal communications report. InternalCommunicationReportViewer reads these
''' controls when it loads.
''' </summary>
Public Class SearchInternalComm
    Private Sub CheckBoxFilterByDate_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxFilterByDate.CheckedChanged, MyBase.Load
        ' Also on Load: CheckedChanged does not fire while the box keeps its state, so the pickers are set then.
        LabelFROM.Visible = CheckBoxFilterByDate.Checked
        DateTimePickerFROM.Visible = CheckBoxFilterByDate.Checked
        LabelTO.Visible = CheckBoxFilterByDate.Checked
        DateTimePickerTO.Visible = CheckBoxFilterByDate.Checked
    End Sub

    Private Sub ButtonPrint_Click(sender As System.Object, e As System.EventArgs) Handles ButtonPrint.Click
        InternalCommunicationReportViewer.Show()
    End Sub

    Private Sub ButtonClear_Click(sender As System.Object, e As System.EventArgs) Handles ButtonClear.Click
        CheckBoxFilterByDate.Checked = False
        TextBoxLogNo.Clear()
        TextBoxDocuTitle.Clear()
        TextBoxSubject.Clear()
    End Sub

    Private Sub ButtonCancel_Click(sender As System.Object, e As System.EventArgs) Handles ButtonCancel.Click
        Me.Close()
    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ' Copied into every report row as its TimeStamp.
        LabelDateTime.Text = DateTime.Now.ToString("MMMM dd yyyy, hh:mm tt dddd")
    End Sub
End Class
End Namespace
