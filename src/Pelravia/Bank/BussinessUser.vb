' Holds the details of one business user as plain settable properties, with no behavior of its
' own.
Imports Microsoft.VisualBasic
Imports System.ServiceModel
Imports System.Xml.Serialization
Imports Pelravia.Bank
Imports System.Web
Imports Pelravia.WebLibrary
Imports Pelravia.Bank.MelleLioEntityDalc
Imports MelleLio.CallCenter
Imports MelleLio.RetailBanking
Imports MelleLio.RetailBanking.Enumerations
Imports Pelravia.Bank.RetailBanking
Imports Pelravia.Practices.EnterpriseLibrary.Data
Imports System.CodeDom.Compiler
Imports MelleLio.WsHelpDesk.Proxy

Namespace Pelravia.Bank
Public Class BussinessUser
    ''' <summary>
    ''' Status and EmployeeId are Nullable, so an absent value stays Nothing instead of becoming 0.
    ''' </summary>
    Public Property Status As Nullable(Of Integer)
    Public Property EmployeeId As Nullable(Of Integer)

    Public Property UserId As Integer

    Public Property LoginName As String

    Public Property Level As Global.Pelravia.Bank.RetailBanking.Enumerations.eUserLevel

    ''' <summary>
    ''' Stored as a String, whereas the proxy contracts take organisation element ids as Integers,
    ''' so it needs converting before such calls.
    ''' </summary>
    Public Property OrgElementId As String

    Public Property OrgElementDepartmentId As String

    
End Class
End Namespace
