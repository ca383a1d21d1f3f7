Imports System.IO.IsolatedStorage

Namespace Crossroads.Framework

Public NotInheritable Class FileStorage

    ''' <summary>
    ''' The user store for the application where the host gives the application an identity (a
    ''' browser-hosted client); else the user store for this assembly.
    ''' </summary>
    Public Shared Function GetIsolatedStorageFile() As IsolatedStorageFile
        If AppDomain.CurrentDomain.ActivationContext IsNot Nothing Then
            Return IsolatedStorageFile.GetUserStoreForApplication()
        End If
        Return IsolatedStorageFile.GetUserStoreForAssembly()
    End Function

End Class

End Namespace
