Namespace Pelravia.Bank.RetailBanking
    ''' <summary>
    ''' Enumerations of the retail banking session: the business user's level and the type of the
    ''' organisation element the user works in.
    ''' </summary>
    Public Class Enumerations
        Public Enum eUserLevel
            Officer = 1
            Supervisor = 2
            Manager = 3
            Administrator = 4
        End Enum

        Public Enum eOrgElementType
            HeadOffice = 1
            Region = 2
            Branch = 3
            Department = 4
        End Enum
    End Class
End Namespace
