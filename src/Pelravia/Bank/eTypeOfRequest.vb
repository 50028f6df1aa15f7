' Assigns fixed numbers to kinds of bank service requests and to their revoked counterparts.
Namespace Pelravia.Bank
Public Enum eTypeOfRequest
    ChequeBookRequest = 1
    AccountStatementRequest = 2
    StopPaymentRequest = 3
    DDRequest = 4
    FDInterestCertificate = 5
    LoanStatement = 6
    ''' <summary>
    ''' Value 7 separates the original kinds 1–6 from the revoked kinds 8–13; each revoked kind is
    ''' its original plus 7, e.g. ChequeBookRequest 1 + 7 = ChequeBookRevokedRequest 8.
    ''' </summary>
    IsRevoked = 7
    ChequeBookRevokedRequest = 8
    AccountStatementRevokedRequest = 9
    StopPaymentRevokedRequest = 10
    DDRevokedRequest = 11
    FDInterestRevokedCertificate = 12
    LoanRevokedStatement = 13
End Enum
End Namespace
