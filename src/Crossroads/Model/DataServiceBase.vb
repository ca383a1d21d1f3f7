Imports System.ServiceModel.Description

Namespace Crossroads.Model

''' <summary>
''' Base of every data service wrapper. It supplies the client credentials that a wrapper puts on
''' its endpoint in place of the configured ones.
''' </summary>
Public MustInherit Class DataServiceBase

    ''' <summary>
    ''' New credentials for one endpoint. With forLoggedInUser True and a user logged in, the user
    ''' name carries that user's ID; the login, versioning and data-sync wrappers, which run before
    ''' anyone has logged in, pass False and get empty credentials.
    ''' </summary>
    Protected Function GetClientCredentials(ByVal forLoggedInUser As Boolean) As ClientCredentials
        Dim credentials As New ClientCredentials()
        If forLoggedInUser AndAlso AppUser.LoggedInUser IsNot Nothing Then
            credentials.UserName.UserName = AppUser.LoggedInUser.ID.ToString()
        End If
        Return credentials
    End Function

End Class

End Namespace
