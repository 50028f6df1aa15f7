Namespace Pelravia.Bank.Model
    ''' <summary>
    ''' One row of b_WorkingDate: a working date of the bank, closed once DayEndFlag is set.
    ''' </summary>
    Public Class b_WorkingDate
        <ComponentModel.DataAnnotations.Key()>
        Public Property WorkingDateId As Integer
        Public Property WorkingDate As Nullable(Of DateTime)
        Public Property DayEndFlag As Nullable(Of Integer)
    End Class
End Namespace
