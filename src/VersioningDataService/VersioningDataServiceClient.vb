' Calls a remote versioning service over WCF by passing each request straight to the channel that
' ClientBase builds from the chosen endpoint. The constructors only decide how that endpoint is
' found: from configuration, configuration plus an overriding address, or a binding and address
' given in code. The methods keep no state of their own. Each returns whatever the service
' replies, and each waits for that reply.
Option Strict On
Option Explicit On

Imports System.ServiceModel
Imports System.ServiceModel.Description

Namespace VersioningDataService
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class VersioningDataServiceClient
        Inherits System.ServiceModel.ClientBase(Of VersioningDataService.IVersioningDataService)
        Implements VersioningDataService.IVersioningDataService
        
        ''' <summary>
        ''' Uses the client endpoint in the application configuration that matches this contract.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' The configuration supplies the binding and behaviours, while this address replaces the
        ''' configured one.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration entry, because the binding and address come from the caller.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' The call is synchronous, so a service fault or communication error surfaces here as an
        ''' exception.
        ''' </summary>
        Public Function GetStateDatabaseVersion() As System.Collections.Generic.Dictionary(Of Integer, String) Implements VersioningDataService.IVersioningDataService.GetStateDatabaseVersion
            Return MyBase.Channel.GetStateDatabaseVersion
        End Function
        
        Public Function OfflineCanConnnect() As String Implements VersioningDataService.IVersioningDataService.OfflineCanConnnect
            Return MyBase.Channel.OfflineCanConnnect
        End Function
        
        Public Function GetCrossroadsReleaseSourcePath() As String Implements VersioningDataService.IVersioningDataService.GetCrossroadsReleaseSourcePath
            Return MyBase.Channel.GetCrossroadsReleaseSourcePath
        End Function
        
        ''' <summary>
        ''' The reply holds an array of strings for each integer key, rather than the single string
        ''' per key that GetStateDatabaseVersion returns.
        ''' </summary>
        Public Function GetStateDatabaseSqlScripts() As System.Collections.Generic.Dictionary(Of Integer, String()) Implements VersioningDataService.IVersioningDataService.GetStateDatabaseSqlScripts
            Return MyBase.Channel.GetStateDatabaseSqlScripts
        End Function
        
        Public Function GetStateApplicationVersion() As String Implements VersioningDataService.IVersioningDataService.GetStateApplicationVersion
            Return MyBase.Channel.GetStateApplicationVersion
        End Function
    End Class
End Namespace
