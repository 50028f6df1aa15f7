Imports Pelravia.Bank
Imports Pelravia.UserControls

''' <summary>
''' The example page: the current working date in the message board.
''' </summary>
Public Class _Default
    Inherits Page

    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        MyBase.OnLoad(e)
        MessageBox.Show("Working date: " & WorkingDateInfo.GetWorkingDate().ToString("dd MMM yyyy"))
    End Sub
End Class
