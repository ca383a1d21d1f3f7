' Declares the clinic check-out and check-in calls, the connection and force check-in queries, a
' lookup of table row sizes and the list of clinics a user may check out. CheckOutClinics and
' CheckInClinic take the same machine, user and clinic-list arguments, and GetAllCheckOuts may be
' called with no argument.
Namespace Crossroads.Model

''' <summary>
''' What the application calls on the DataSyncDataService; DataSyncDataServiceWrapper implements it over the
''' generated WCF client.
''' </summary>
Public Interface IDataSyncDataService
    Function GetCheckOutInfo(ClinicID As Integer) As DataSyncCheckOutInfo
    Sub CheckOutClinics(MachineName As String, AppUserID As Integer, ClinicIDs As List(Of Integer))
    Sub CheckInClinic(n_MachineName As String, n_AppUserID As Integer, n_ClinicIDs As List(Of Integer))
    Function CanConnect() As String
    Function GetLocalAgencyIDOfClinic(ClinicID As Integer) As Integer
    Function GetAllCheckOuts(Optional machineName As String = Nothing) As List(Of Checkout)
    Function ForceCheckIn(checouts As List(Of Checkout)) As Boolean
    Function CheckIfMachineWasForceCheckedIn(machineName As String) As Boolean
    Function GetAllTableMaxRowSize() As Dictionary(Of String, Integer)
    Function GetCheckoutableClinics(userID As Integer) As List(Of Model.Clinic)
End Interface

End Namespace
