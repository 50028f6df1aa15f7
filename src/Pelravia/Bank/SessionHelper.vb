' Provides typed, shared accessors over the current request's ASP.NET session, so pages and
' helpers read and write per-user state through one fixed set of keys. Every accessor goes through
' HttpContext.Current.Session, so it needs a live request with session state enabled. Getters
' return Nothing, 0 or False when a key is absent. Most setters add the key on first write and
' overwrite it afterwards. ReportAttributes instead creates its object on first read, which lets
' DownLoadPDF fill it without setting it first.
Imports Pelravia.Bank.RetailBanking

Namespace Pelravia.Bank
    ''' <summary>
    ''' Property names do not always match session keys, so code that uses Session directly must use
    ''' the key strings. For example, LoggedInClientId is stored under HelpDesk_CustomerId and
    ''' LoggedInUserId under HelpDesk_UserId.
    ''' </summary>
    Public Class SessionHelper
        ''' <summary>
        ''' ValidateOTP treats Nothing here as no user logged in. DirectCast throws if something
        ''' other than a BussinessUser is stored under "user".
        ''' </summary>
        Shared Property User() As BussinessUser
            Get
                If Web.HttpContext.Current.Session("user") Is Nothing Then Return Nothing
                Return DirectCast(Web.HttpContext.Current.Session("user"), BussinessUser)
            End Get
            Set(ByVal value As BussinessUser)
                ' Adding a missing key and assigning an existing one give the same stored result.
                ' This add-or-replace pattern repeats in most setters below.
                If Web.HttpContext.Current.Session("user") Is Nothing Then
                    Web.HttpContext.Current.Session.Add("user", value)
                Else
                    Web.HttpContext.Current.Session("user") = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' A set value with a number is boxed as a plain Integer, which DirectCast unboxes back to
        ''' Integer?. Setting Nothing stores null, which reads back as Nothing.
        ''' </summary>
        Shared Property LoggedInModuleId() As Integer?
            Get
                If Web.HttpContext.Current.Session("LoggedInModuleId") Is Nothing Then Return Nothing
                Return DirectCast(Web.HttpContext.Current.Session("LoggedInModuleId"), Integer?)
            End Get
            Set(ByVal value As Integer?)
                If Web.HttpContext.Current.Session("LoggedInModuleId") Is Nothing Then
                    Web.HttpContext.Current.Session.Add("LoggedInModuleId", value)
                Else
                    Web.HttpContext.Current.Session("LoggedInModuleId") = value
                End If
            End Set
        End Property

        Shared Property LoggedInModuleName() As String
            Get
                If Web.HttpContext.Current.Session("LoggedInModuleName") Is Nothing Then Return Nothing
                Return Web.HttpContext.Current.Session("LoggedInModuleName")
            End Get
            Set(ByVal value As String)
                If Web.HttpContext.Current.Session("LoggedInModuleName") Is Nothing Then
                    Web.HttpContext.Current.Session.Add("LoggedInModuleName", value)
                Else
                    Web.HttpContext.Current.Session("LoggedInModuleName") = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' An absent key reads as 0 converted to the enum, whether or not the enum has a member
        ''' with that value.
        ''' </summary>
        Shared Property OrgElementTypeId() As Enumerations.eOrgElementType
            Get
                If Web.HttpContext.Current.Session("OrgElementTypeId") Is Nothing Then Return 0
                Return CInt(Web.HttpContext.Current.Session("OrgElementTypeId"))
            End Get
            Set(ByVal value As Enumerations.eOrgElementType)
                If Web.HttpContext.Current.Session("OrgElementTypeId") Is Nothing Then
                    Web.HttpContext.Current.Session.Add("OrgElementTypeId", value)
                Else
                    Web.HttpContext.Current.Session("OrgElementTypeId") = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' DirectCast throws InvalidCastException if another type was stored under the
        ''' WorkingDateInfo key.
        ''' </summary>
        Shared Property WorkingDateInfo() As WorkingDateInfo
            Get
                If Web.HttpContext.Current.Session("WorkingDateInfo") Is Nothing Then Return Nothing
                Return DirectCast(Web.HttpContext.Current.Session("WorkingDateInfo"), WorkingDateInfo)
            End Get
            Set(ByVal value As WorkingDateInfo)
                If Web.HttpContext.Current.Session("WorkingDateInfo") Is Nothing Then
                    Web.HttpContext.Current.Session.Add("WorkingDateInfo", value)
                Else
                    Web.HttpContext.Current.Session("WorkingDateInfo") = value
                End If
            End Set
        End Property
        Shared Property BranchConnectionStringName() As String
            Get
                If Web.HttpContext.Current.Session("BranchConnectionStringName") Is Nothing Then Return Nothing
                Return Web.HttpContext.Current.Session("BranchConnectionStringName")
            End Get
            Set(ByVal value As String)
                If Web.HttpContext.Current.Session("BranchConnectionStringName") Is Nothing Then
                    Web.HttpContext.Current.Session.Add("BranchConnectionStringName", value)
                Else
                    Web.HttpContext.Current.Session("BranchConnectionStringName") = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' The setter assigns directly instead of using add-or-replace, with the same effect.
        ''' Setting Nothing leaves a null entry, which the getter reports as Nothing, just like an
        ''' absent key.
        ''' </summary>
        Shared Property BankVariables() As DataRow
            Get
                If Web.HttpContext.Current.Session("BankVariables") Is Nothing Then Return Nothing
                Return DirectCast(Web.HttpContext.Current.Session("BankVariables"), DataRow)
            End Get
            Set(ByVal value As DataRow)
                Web.HttpContext.Current.Session("BankVariables") = value
            End Set
        End Property
        ''' <summary>
        ''' Follows the same direct-assign rules as BankVariables, under its own key.
        ''' </summary>
        Shared Property BranchVariables() As DataRow
            Get
                If Web.HttpContext.Current.Session("BranchVariables") Is Nothing Then Return Nothing
                Return DirectCast(Web.HttpContext.Current.Session("BranchVariables"), DataRow)
            End Get
            Set(ByVal value As DataRow)
                Web.HttpContext.Current.Session("BranchVariables") = value
            End Set
        End Property

        ''' <summary>
        ''' Stored under HelpDesk_CustomerId, not under the property name.
        ''' </summary>
        Shared Property LoggedInClientId() As String
            Get
                If Web.HttpContext.Current.Session("HelpDesk_CustomerId") Is Nothing Then Return Nothing
                Return Web.HttpContext.Current.Session("HelpDesk_CustomerId")
            End Get
            Set(ByVal value As String)
                If Web.HttpContext.Current.Session("HelpDesk_CustomerId") Is Nothing Then
                    Web.HttpContext.Current.Session.Add("HelpDesk_CustomerId", value)
                Else
                    Web.HttpContext.Current.Session("HelpDesk_CustomerId") = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' An absent key returns Nothing, which in a DateTime property is DateTime.MinValue. A
        ''' stored value is turned into text by CStr and parsed back by CDate. The result therefore
        ''' depends on the current culture's date format and keeps no fractional seconds.
        ''' </summary>
        Shared Property UserLastLogInTime() As DateTime
            Get
                If Web.HttpContext.Current.Session("HelpDesk_UserLastLogInTime") Is Nothing Then Return Nothing
                Return CDate(CStr(Web.HttpContext.Current.Session("HelpDesk_UserLastLogInTime")))
            End Get
            Set(ByVal value As DateTime)
                If Web.HttpContext.Current.Session("HelpDesk_UserLastLogInTime") Is Nothing Then
                    Web.HttpContext.Current.Session.Add("HelpDesk_UserLastLogInTime", value)
                Else
                    Web.HttpContext.Current.Session("HelpDesk_UserLastLogInTime") = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' An absent key reads as False. A stored value is read through its string form, so it must
        ''' be text that CBool accepts, such as True or False.
        ''' </summary>
        Shared Property isNaverChangeLoginName() As Boolean
            Get
                If Web.HttpContext.Current.Session("HelpDesk_isNaverChangeLoginName") Is Nothing Then Return False
                Return CBool(CStr(Web.HttpContext.Current.Session("HelpDesk_isNaverChangeLoginName")))
            End Get
            Set(ByVal value As Boolean)
                If Web.HttpContext.Current.Session("HelpDesk_isNaverChangeLoginName") Is Nothing Then
                    Web.HttpContext.Current.Session.Add("HelpDesk_isNaverChangeLoginName", value)
                Else
                    Web.HttpContext.Current.Session("HelpDesk_isNaverChangeLoginName") = value
                End If
            End Set
        End Property

        Shared Property SelectedAccountOrgElementId() As String
            Get
                If Web.HttpContext.Current.Session("HelpDesk_SelectedAccountOrgElementId") Is Nothing Then Return Nothing
                Return Web.HttpContext.Current.Session("HelpDesk_SelectedAccountOrgElementId")
            End Get
            Set(ByVal value As String)
                If Web.HttpContext.Current.Session("HelpDesk_SelectedAccountOrgElementId") Is Nothing Then
                    Web.HttpContext.Current.Session.Add("HelpDesk_SelectedAccountOrgElementId", value)
                Else
                    Web.HttpContext.Current.Session("HelpDesk_SelectedAccountOrgElementId") = value
                End If
            End Set
        End Property
        Shared Property MappedAccountList() As DataTable
            Get
                If Web.HttpContext.Current.Session("HelpDesk_MappedAccountList") Is Nothing Then Return Nothing
                Return DirectCast(Web.HttpContext.Current.Session("HelpDesk_MappedAccountList"), DataTable)
            End Get
            Set(ByVal value As DataTable)
                If Web.HttpContext.Current.Session("HelpDesk_MappedAccountList") Is Nothing Then
                    Web.HttpContext.Current.Session.Add("HelpDesk_MappedAccountList", value)
                Else
                    Web.HttpContext.Current.Session("HelpDesk_MappedAccountList") = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Stored under HelpDesk_UserId; a missing key reads as Nothing.
        ''' </summary>
        Shared Property LoggedInUserId() As String
            Get
                If Web.HttpContext.Current.Session("HelpDesk_UserId") Is Nothing Then Return Nothing
                Return Web.HttpContext.Current.Session("HelpDesk_UserId")
            End Get
            Set(ByVal value As String)
                If Web.HttpContext.Current.Session("HelpDesk_UserId") Is Nothing Then
                    Web.HttpContext.Current.Session.Add("HelpDesk_UserId", value)
                Else
                    Web.HttpContext.Current.Session("HelpDesk_UserId") = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' The getter never returns Nothing. On the first read it stores a new ReportAttributes and
        ''' returns it, so every caller in the session shares and changes that one instance until
        ''' the setter replaces it.
        ''' </summary>
        Shared Property ReportAttributes() As ReportAttributes
            Get
                If Web.HttpContext.Current.Session("GlobalReportAttributes") Is Nothing Then
                    Web.HttpContext.Current.Session("GlobalReportAttributes") = New ReportAttributes
                    Return Web.HttpContext.Current.Session("GlobalReportAttributes")
                Else
                    Return Web.HttpContext.Current.Session("GlobalReportAttributes")
                End If
            End Get
            Set(ByVal value As ReportAttributes)
                Web.HttpContext.Current.Session("GlobalReportAttributes") = value
            End Set
        End Property
        ''' <summary>
        ''' An absent key means False. Otherwise CBool converts whatever was stored, a Boolean or
        ''' text that parses as one.
        ''' </summary>
        Shared Property IsProfilePasswordRequired() As Boolean
            Get
                If Web.HttpContext.Current.Session("IS_PROFILEPASSWORD_REQUIRED") Is Nothing Then Return False
                Return CBool(Web.HttpContext.Current.Session("IS_PROFILEPASSWORD_REQUIRED"))
            End Get
            Set(ByVal value As Boolean)
                If Web.HttpContext.Current.Session("IS_PROFILEPASSWORD_REQUIRED") Is Nothing Then
                    Web.HttpContext.Current.Session.Add("IS_PROFILEPASSWORD_REQUIRED", value)
                Else
                    Web.HttpContext.Current.Session("IS_PROFILEPASSWORD_REQUIRED") = value
                End If
            End Set
        End Property

    End Class
End Namespace
