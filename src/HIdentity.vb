' Reports the running machine's OS version, user, machine and domain names, and details of the
' Windows account the process runs as. The identity properties read a principal captured once in
' the constructor, while the environment-based members are read again on each call.
Imports System.Security.Principal

Public Class HIdentity
  Private m_User As WindowsPrincipal

  Public Sub New()
    m_User = New WindowsPrincipal(WindowsIdentity.GetCurrent())
  End Sub

  Public Function GetOS() As String

    Dim osv As System.OperatingSystem
    osv = System.Environment.OSVersion
    GetOS = osv.Version.ToString

    ' The first three characters of the version pick the name: "5.1.2600.0" becomes "5.1", giving
    ' "Windows XP", while "10.0.19045.0" becomes "10.", giving "Unbekannt".
    If GetOS.Length > 2 Then
      GetOS = GetOS.Substring(0, 3)

      Select Case GetOS
        Case "5.0"
          GetOS = "Windows 2000"
        Case "5.1"
          GetOS = "Windows XP"
        Case Else
          GetOS = "Unbekannt"
      End Select
    End If

  End Function

  Public Function GetFullOS() As String

    Dim osv As System.OperatingSystem
    osv = System.Environment.OSVersion
    ' Returns the full dotted version text, for example "5.1.2600.0", without mapping it to a
    ' name.
    Return osv.Version.ToString

  End Function

  Public ReadOnly Property GetUserName() As String
    Get
      GetUserName = System.Environment.UserName
    End Get
  End Property

  Public ReadOnly Property GetClientName() As String
    Get
      GetClientName = System.Environment.MachineName
    End Get
  End Property

  Public ReadOnly Property DomainName() As String
    Get
      DomainName = System.Environment.UserDomainName
    End Get
  End Property

  Public ReadOnly Property GetUserIdentityName() As String
    Get
      GetUserIdentityName = m_User.Identity.Name
    End Get
  End Property

  Public ReadOnly Property IsAuthenticated() As String
    Get
      ' Returns the Boolean as its text, "True" or "False".
      IsAuthenticated = m_User.Identity.IsAuthenticated.ToString
    End Get
  End Property

  Public ReadOnly Property AuthenticationType() As String
    Get
      AuthenticationType = m_User.Identity.AuthenticationType
    End Get
  End Property

End Class
