' Gives callers one object through which every operation of the common data service contract can
' be invoked, by deriving from ClientBase and implementing ICommonDataService. No method holds
' logic or state of its own: each body reads MyBase.Channel and returns what that call returns.
' Arguments, results and ByRef outputs all cross the channel, so every rule about them is enforced
' by the service. The only state is the channel that ClientBase builds from the endpoint the
' constructor chose. It opens on the first call and is shared by every later call on the same
' instance.
Option Strict On
Option Explicit On


Namespace CommonDataService
    
    ''' <summary>
    ''' Generated client for ICommonDataService. Each member passes its arguments to the channel
    ''' unchanged. A faulted channel cannot be reused: abort the client and create a new one.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class CommonDataServiceClient
        Inherits System.ServiceModel.ClientBase(Of CommonDataService.ICommonDataService)
        Implements CommonDataService.ICommonDataService
        
        ''' <summary>
        ''' Takes the endpoint for this contract from the application's configuration, so that
        ''' configuration must supply one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects the endpoint element by name, for when the configuration holds more than one
        ''' endpoint for this contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Uses the named endpoint's binding and behaviors but sends to remoteAddress instead of
        ''' the configured address. The string must parse as a URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but takes a ready EndpointAddress, which can carry identity
        ''' and headers as well as the URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration entry: the binding and address given here fully define the
        ''' endpoint.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Results arrive as a List rebuilt from the reply message. Whether an unknown ID yields an
        ''' empty list or Nothing is the service's choice, so check for both before iterating.
        ''' </summary>
        Public Function GetClinicMonitoringByLocalAgencyMonitoringID(ByVal _LocalAgencyMonitoringID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ClinicMonitoring) Implements CommonDataService.ICommonDataService.GetClinicMonitoringByLocalAgencyMonitoringID
            Return MyBase.Channel.GetClinicMonitoringByLocalAgencyMonitoringID(_LocalAgencyMonitoringID)
        End Function
        
        ''' <summary>
        ''' Returns the same element type as
        ''' GetAllClinicMonitoringTasksByClinicMonitoringToMonitoringFunctionalAreaID, but it is a
        ''' separate contract operation and names its Integer parameter differently. How each one
        ''' filters is decided only by the service.
        ''' </summary>
        Public Function GetClinicMonitoringToMonitoringFunctionalAreaToClinicMonitoringTasksByClinicMonitoringToMonitoringFunctionalAreaID(ByVal _MonitoringFunctionalAreaID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ClinicMonitoringToMonitoringFunctionalAreaToClinicMonitoringTask) Implements CommonDataService.ICommonDataService.GetClinicMonitoringToMonitoringFunctionalAreaToClinicMonitoringTasksByClinicMonitoringToMonitoringFunctionalAreaID
            Return MyBase.Channel.GetClinicMonitoringToMonitoringFunctionalAreaToClinicMonitoringTasksByClinicMonitoringToMonitoringFunctionalAreaID(_MonitoringFunctionalAreaID)
        End Function
        
        ''' <summary>
        ''' Returns a single object, not a list, so a lookup with no match reaches the caller as
        ''' whatever the reply holds, possibly Nothing. Test the result before reading its members.
        ''' </summary>
        Public Function GetClinicMonitoringToMonitoringFunctionalAreaByFunctionalAreaID(ByVal _MonitoringFunctionalAreaID As Integer) As Crossroads.Model.ClinicMonitoringToMonitoringFunctionalArea Implements CommonDataService.ICommonDataService.GetClinicMonitoringToMonitoringFunctionalAreaByFunctionalAreaID
            Return MyBase.Channel.GetClinicMonitoringToMonitoringFunctionalAreaByFunctionalAreaID(_MonitoringFunctionalAreaID)
        End Function
        
        ''' <summary>
        ''' Keyed by a clinic monitoring ID and returns the same type as
        ''' GetClinicMonitoringToMonitoringFunctionalAreaByClinicMonitoringID. The two are
        ''' independent operations, and this client does nothing to make their results agree.
        ''' </summary>
        Public Function GetAllMonitoringFunctionalAreasByClinicMonitoringID(ByVal _ClinicMonitoringID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ClinicMonitoringToMonitoringFunctionalArea) Implements CommonDataService.ICommonDataService.GetAllMonitoringFunctionalAreasByClinicMonitoringID
            Return MyBase.Channel.GetAllMonitoringFunctionalAreasByClinicMonitoringID(_ClinicMonitoringID)
        End Function
        
        ''' <summary>
        ''' Both arguments are Integer, so swapping them still compiles. The functional area ID must
        ''' come first and the clinic monitoring ID second, matching the contract's order.
        ''' </summary>
        Public Function GetClinicMonitoringToMonitoringFunctionalAreaByFunctionalAreaIDAndCLinicMonitoringID(ByVal _MonitoringFunctionalAreaID As Integer, ByVal _ClinicMonitoringID As Integer) As Crossroads.Model.ClinicMonitoringToMonitoringFunctionalArea Implements CommonDataService.ICommonDataService.GetClinicMonitoringToMonitoringFunctionalAreaByFunctionalAreaIDAndCLinicMonitoringID
            Return MyBase.Channel.GetClinicMonitoringToMonitoringFunctionalAreaByFunctionalAreaIDAndCLinicMonitoringID(_MonitoringFunctionalAreaID, _ClinicMonitoringID)
        End Function
        
        Public Function GetAllClinicMonitoringTasksByClinicMonitoringToMonitoringFunctionalAreaID(ByVal _ClinicMonitoringToMonitoringFunctionalAreaID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ClinicMonitoringToMonitoringFunctionalAreaToClinicMonitoringTask) Implements CommonDataService.ICommonDataService.GetAllClinicMonitoringTasksByClinicMonitoringToMonitoringFunctionalAreaID
            Return MyBase.Channel.GetAllClinicMonitoringTasksByClinicMonitoringToMonitoringFunctionalAreaID(_ClinicMonitoringToMonitoringFunctionalAreaID)
        End Function
        
        ''' <summary>
        ''' Returns ClinicMonitoringTask objects for a functional area, the same type
        ''' GetClinicTaskListByFunctionalArea returns for an Integer of the same kind. This client
        ''' treats both identically, so the choice between them is only the choice of contract
        ''' operation.
        ''' </summary>
        Public Function GetAllClinicMonitoringTasksByMonitoringFunctionalAreaID(ByVal _MonitoringFunctionalAreaID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ClinicMonitoringTask) Implements CommonDataService.ICommonDataService.GetAllClinicMonitoringTasksByMonitoringFunctionalAreaID
            Return MyBase.Channel.GetAllClinicMonitoringTasksByMonitoringFunctionalAreaID(_MonitoringFunctionalAreaID)
        End Function
        
        ''' <summary>
        ''' Takes the link ID first and the task ID second. Both are Integer, so a swap compiles and
        ''' shows up only in the service's answer. The open follow-up count and the latest follow-up
        ''' date operations take the same pair in the same order.
        ''' </summary>
        Public Function GetAllClinicMonitoringTaskFollowUpsForClinicMonitoringTask(ByVal ClinicMonitoringToMonitoringFunctionalAreaID As Integer, ByVal ClinicMonitoringTaskID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ClinicMonitoringToMonitoringFunctionalAreaToClinicMonitoringTask) Implements CommonDataService.ICommonDataService.GetAllClinicMonitoringTaskFollowUpsForClinicMonitoringTask
            Return MyBase.Channel.GetAllClinicMonitoringTaskFollowUpsForClinicMonitoringTask(ClinicMonitoringToMonitoringFunctionalAreaID, ClinicMonitoringTaskID)
        End Function
        
        Public Function GetClinicTaskListByFunctionalArea(ByVal _FunctionalAreaID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ClinicMonitoringTask) Implements CommonDataService.ICommonDataService.GetClinicTaskListByFunctionalArea
            Return MyBase.Channel.GetClinicTaskListByFunctionalArea(_FunctionalAreaID)
        End Function
        
        ''' <summary>
        ''' Has no filter, so the whole set travels in one reply. The reply's size is bounded by the
        ''' binding's MaxReceivedMessageSize, and a larger reply fails with a CommunicationException
        ''' instead of arriving in part.
        ''' </summary>
        Public Function GetAllLocalAgenciesMonitoring() As System.Collections.Generic.List(Of Crossroads.Model.LocalAgencyMonitoring) Implements CommonDataService.ICommonDataService.GetAllLocalAgenciesMonitoring
            Return MyBase.Channel.GetAllLocalAgenciesMonitoring()
        End Function
        
        ''' <summary>
        ''' Returns one SWOT object for a local agency monitoring record, or whatever the reply
        ''' holds when there is none.
        ''' </summary>
        Public Function GetLocalAgencySWOTByLocalAgencyMonitoringID(ByVal _LocalAgencyMonitoringID As Integer) As Crossroads.Model.LocalAgencyMonitoringSWOT Implements CommonDataService.ICommonDataService.GetLocalAgencySWOTByLocalAgencyMonitoringID
            Return MyBase.Channel.GetLocalAgencySWOTByLocalAgencyMonitoringID(_LocalAgencyMonitoringID)
        End Function
        
        ''' <summary>
        ''' Unfiltered like GetAllLocalAgenciesMonitoring, so the same message size limit applies to
        ''' the whole task list.
        ''' </summary>
        Public Function GetAllClinicMonitoringTasks() As System.Collections.Generic.List(Of Crossroads.Model.ClinicMonitoringTask) Implements CommonDataService.ICommonDataService.GetAllClinicMonitoringTasks
            Return MyBase.Channel.GetAllClinicMonitoringTasks()
        End Function
        
        ''' <summary>
        ''' _FFY is sent as a plain Integer. This client checks no range, so any year reaches the
        ''' service exactly as given.
        ''' </summary>
        Public Function GetLocalAgencyMonitoringByFFY(ByVal _FFY As Integer) As System.Collections.Generic.List(Of Crossroads.Model.LocalAgencyMonitoring) Implements CommonDataService.ICommonDataService.GetLocalAgencyMonitoringByFFY
            Return MyBase.Channel.GetLocalAgencyMonitoringByFFY(_FFY)
        End Function
        
        ''' <summary>
        ''' Returns staff links for one clinic monitoring ID. GetClinicMonitoringContactToStaff
        ''' takes the same ID but returns the contact-to-staff type, so the two results are
        ''' different lists.
        ''' </summary>
        Public Function GetClinicMonitoringToStaff(ByVal _ClinicMonitoringID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ClinicMonitoringToStaff) Implements CommonDataService.ICommonDataService.GetClinicMonitoringToStaff
            Return MyBase.Channel.GetClinicMonitoringToStaff(_ClinicMonitoringID)
        End Function
        
        Public Function GetClinicMonitoringToMonitoringFunctionalAreaByClinicMonitoringID(ByVal _ClinicMonitoringID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ClinicMonitoringToMonitoringFunctionalArea) Implements CommonDataService.ICommonDataService.GetClinicMonitoringToMonitoringFunctionalAreaByClinicMonitoringID
            Return MyBase.Channel.GetClinicMonitoringToMonitoringFunctionalAreaByClinicMonitoringID(_ClinicMonitoringID)
        End Function
        
        Public Function GetClinicMonitoringContactToStaff(ByVal _ClinicMonitoringID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ClinicMonitoringContactToStaff) Implements CommonDataService.ICommonDataService.GetClinicMonitoringContactToStaff
            Return MyBase.Channel.GetClinicMonitoringContactToStaff(_ClinicMonitoringID)
        End Function
        
        ''' <summary>
        ''' Another unfiltered read, so the MaxReceivedMessageSize limit applies here too.
        ''' </summary>
        Public Function GetAllClinicMonitoring() As System.Collections.Generic.List(Of Crossroads.Model.ClinicMonitoring) Implements CommonDataService.ICommonDataService.GetAllClinicMonitoring
            Return MyBase.Channel.GetAllClinicMonitoring()
        End Function
        
        ''' <summary>
        ''' Looks up one link-to-task record by its own ID and returns a single object, unlike the
        ''' neighbouring task queries, which return lists.
        ''' </summary>
        Public Function GetClinicMonitoringToMonitoringFunctionalAreaToClinicMonitoringTasksByID(ByVal _SelectedFunctionalAreaMonitoringTaskListID As Integer) As Crossroads.Model.ClinicMonitoringToMonitoringFunctionalAreaToClinicMonitoringTask Implements CommonDataService.ICommonDataService.GetClinicMonitoringToMonitoringFunctionalAreaToClinicMonitoringTasksByID
            Return MyBase.Channel.GetClinicMonitoringToMonitoringFunctionalAreaToClinicMonitoringTasksByID(_SelectedFunctionalAreaMonitoringTaskListID)
        End Function
        
        ''' <summary>
        ''' The functional area and its task list go in one request, so the service receives both
        ''' together. The Integer result is taken from the reply as is. Both arguments are ByVal, so
        ''' the caller's variables are not reassigned.
        ''' </summary>
        Public Function AddOrUpdateMonitoringFunctionalArea(ByVal _FunctionalArea As Crossroads.Model.MonitoringFunctionalArea, ByVal _ClinicMonitoringTasks As System.Collections.Generic.List(Of Crossroads.Model.ClinicMonitoringTask)) As Integer Implements CommonDataService.ICommonDataService.AddOrUpdateMonitoringFunctionalArea
            Return MyBase.Channel.AddOrUpdateMonitoringFunctionalArea(_FunctionalArea, _ClinicMonitoringTasks)
        End Function
        
        ''' <summary>
        ''' Previous ID first, new ID second. Both are Integer, so reversing them compiles and asks
        ''' the service for the opposite change.
        ''' </summary>
        Public Function ChangeScheduledMonitoringFunctionalArea(ByVal _PreviousFunctionalAreaID As Integer, ByVal _NewFunctionalAreaID As Integer) As Boolean Implements CommonDataService.ICommonDataService.ChangeScheduledMonitoringFunctionalArea
            Return MyBase.Channel.ChangeScheduledMonitoringFunctionalArea(_PreviousFunctionalAreaID, _NewFunctionalAreaID)
        End Function
        
        ''' <summary>
        ''' Sends the whole ID list in one request. Duplicates or an empty list are passed on
        ''' unchanged for the service to handle.
        ''' </summary>
        Public Function ChangeScheduledClinicMonitoringTasks(ByVal _TaskIDs As System.Collections.Generic.List(Of Integer)) As Boolean Implements CommonDataService.ICommonDataService.ChangeScheduledClinicMonitoringTasks
            Return MyBase.Channel.ChangeScheduledClinicMonitoringTasks(_TaskIDs)
        End Function
        
        ''' <summary>
        ''' A Boolean result and an exception are different outcomes. False is a value the service
        ''' sent back, while transport errors and service faults surface as exceptions thrown from
        ''' this call.
        ''' </summary>
        Public Function RemoveMonitoringFunctionalArea(ByVal _FunctionalAreaID As Integer) As Boolean Implements CommonDataService.ICommonDataService.RemoveMonitoringFunctionalArea
            Return MyBase.Channel.RemoveMonitoringFunctionalArea(_FunctionalAreaID)
        End Function
        
        Public Function RemoveClinicTaskList(ByVal _ClinicTaskListID As Integer) As Boolean Implements CommonDataService.ICommonDataService.RemoveClinicTaskList
            Return MyBase.Channel.RemoveClinicTaskList(_ClinicTaskListID)
        End Function
        
        ''' <summary>
        ''' Takes full link objects rather than IDs, so each item's whole state is serialized into
        ''' the request.
        ''' </summary>
        Public Function RemoveClinicMonitoringFunctionalAreaTasks(ByVal ClinicMonitoringTaskList As System.Collections.Generic.List(Of Crossroads.Model.ClinicMonitoringToMonitoringFunctionalAreaToClinicMonitoringTask)) As Boolean Implements CommonDataService.ICommonDataService.RemoveClinicMonitoringFunctionalAreaTasks
            Return MyBase.Channel.RemoveClinicMonitoringFunctionalAreaTasks(ClinicMonitoringTaskList)
        End Function
        
        Public Function RemoveClinicMonitoringSchedule(ByVal _ClinicMonitoringID As Integer) As Boolean Implements CommonDataService.ICommonDataService.RemoveClinicMonitoringSchedule
            Return MyBase.Channel.RemoveClinicMonitoringSchedule(_ClinicMonitoringID)
        End Function
        
        ''' <summary>
        ''' Item1 always holds an Integer, but Item2 is Nullable(Of Integer) and may carry no value.
        ''' Read Item2.HasValue before Item2.Value, which throws InvalidOperationException when
        ''' empty. For example, a reply of (3, empty) gives Item1 = 3 and Item2.HasValue = False.
        ''' </summary>
        Public Function GetCountOfOpenFollowupTasksForMonitoringTask(ByVal ClinicMonitoringToMonitoringFunctionalAreaID As Integer, ByVal ClinicMonitoringTaskID As Integer) As System.Tuple(Of Integer, System.Nullable(Of Integer)) Implements CommonDataService.ICommonDataService.GetCountOfOpenFollowupTasksForMonitoringTask
            Return MyBase.Channel.GetCountOfOpenFollowupTasksForMonitoringTask(ClinicMonitoringToMonitoringFunctionalAreaID, ClinicMonitoringTaskID)
        End Function
        
        ''' <summary>
        ''' Returns a plain Integer, so unlike the follow-up count above it cannot signal an absent
        ''' value except through a number the service picks.
        ''' </summary>
        Public Function GetCountOfOpenTasksForClinicMonitoring(ByVal ClinicMonitoringID As Integer) As Integer Implements CommonDataService.ICommonDataService.GetCountOfOpenTasksForClinicMonitoring
            Return MyBase.Channel.GetCountOfOpenTasksForClinicMonitoring(ClinicMonitoringID)
        End Function
        
        ''' <summary>
        ''' Nullable(Of Date): a reply with no date gives HasValue = False rather than a default
        ''' Date, so callers can tell "none" apart from Date.MinValue.
        ''' </summary>
        Public Function GetLatestFollowupCompletedDateForClinicMonitoringTask(ByVal ClinicMonitoringToMonitoringFunctionalAreaID As Integer, ByVal ClinicMonitoringTaskID As Integer) As System.Nullable(Of Date) Implements CommonDataService.ICommonDataService.GetLatestFollowupCompletedDateForClinicMonitoringTask
            Return MyBase.Channel.GetLatestFollowupCompletedDateForClinicMonitoringTask(ClinicMonitoringToMonitoringFunctionalAreaID, ClinicMonitoringTaskID)
        End Function
        
        Public Function GetLatestCompletedDateForClinicMonitoring(ByVal ClinicMonitoringID As Integer) As System.Nullable(Of Date) Implements CommonDataService.ICommonDataService.GetLatestCompletedDateForClinicMonitoring
            Return MyBase.Channel.GetLatestCompletedDateForClinicMonitoring(ClinicMonitoringID)
        End Function
        
        ''' <summary>
        ''' Returns an AutomatedProcessingTask by system process ID. GetAutomatedTaskByBatchGroupID
        ''' returns the same type, and the two lookups differ only in the key they send.
        ''' </summary>
        Public Function GetAutomatedTaskBySystemprocessID(ByVal ID As Integer) As Crossroads.Model.AutomatedProcessingTask Implements CommonDataService.ICommonDataService.GetAutomatedTaskBySystemprocessID
            Return MyBase.Channel.GetAutomatedTaskBySystemprocessID(ID)
        End Function
        
        ''' <summary>
        ''' Sends the whole task object and returns an Integer from the reply. The argument is ByVal
        ''' and is not reassigned, so read the result for anything the service decides.
        ''' </summary>
        Public Function SaveAutomatedProcessingSchedule(ByVal obj As Crossroads.Model.AutomatedProcessingTask) As Integer Implements CommonDataService.ICommonDataService.SaveAutomatedProcessingSchedule
            Return MyBase.Channel.SaveAutomatedProcessingSchedule(obj)
        End Function
        
        Public Function GetAutomatedTaskByBatchGroupID(ByVal BatchGroupID As Integer) As Crossroads.Model.AutomatedProcessingTask Implements CommonDataService.ICommonDataService.GetAutomatedTaskByBatchGroupID
            Return MyBase.Channel.GetAutomatedTaskByBatchGroupID(BatchGroupID)
        End Function
        
        ''' <summary>
        ''' CreatedFromDate comes before CreatedToDate. Both are Date, so a swap compiles and sends
        ''' a reversed range. SearchID travels as a String alongside them.
        ''' </summary>
        Public Function LogResearchSearch(ByVal CreatedFromDate As Date, ByVal CreatedToDate As Date, ByVal SearchID As String) As System.Collections.Generic.List(Of Crossroads.Model.LogSearchResult) Implements CommonDataService.ICommonDataService.LogResearchSearch
            Return MyBase.Channel.LogResearchSearch(CreatedFromDate, CreatedToDate, SearchID)
        End Function
        
        Public Function GetResearchLog(ByVal ID As Integer) As Crossroads.Model.Log Implements CommonDataService.ICommonDataService.GetResearchLog
            Return MyBase.Channel.GetResearchLog(ID)
        End Function
        
        ''' <summary>
        ''' Returns only a Boolean, so a caller that needs the stored message back must fetch it
        ''' again with one of the read operations below.
        ''' </summary>
        Public Function SavePhalconMessage(ByVal phalconMessage As Crossroads.Model.PhalconMessage) As Boolean Implements CommonDataService.ICommonDataService.SavePhalconMessage
            Return MyBase.Channel.SavePhalconMessage(phalconMessage)
        End Function
        
        Public Function GetPhalconMessage(ByVal ID As Integer) As Crossroads.Model.PhalconMessage Implements CommonDataService.ICommonDataService.GetPhalconMessage
            Return MyBase.Channel.GetPhalconMessage(ID)
        End Function
        
        ''' <summary>
        ''' Filters by a String control ID, whereas GetPhalconMessage takes an Integer ID, so the
        ''' two operations use different keys.
        ''' </summary>
        Public Function GetPhalconMessages(ByVal ControlID As String) As System.Collections.Generic.List(Of Crossroads.Model.PhalconMessage) Implements CommonDataService.ICommonDataService.GetPhalconMessages
            Return MyBase.Channel.GetPhalconMessages(ControlID)
        End Function
        
        ''' <summary>
        ''' Sends raw message text and returns a String from the service. Any parsing of that text
        ''' happens on the service side; none happens here.
        ''' </summary>
        Public Function CallSavePhalconData(ByVal messageText As String) As String Implements CommonDataService.ICommonDataService.CallSavePhalconData
            Return MyBase.Channel.CallSavePhalconData(messageText)
        End Function
        
        ''' <summary>
        ''' The two Dictionary(Of String, String) arguments share a type, so passing them in the
        ''' wrong order compiles. The Phalcon ID association comes before the Chr number
        ''' association. A Dictionary holds each key once, so each individual key maps to at most
        ''' one value in each dictionary.
        ''' </summary>
        Public Function SendIndividualDataToPhalcon(ByVal userName As String, ByVal Individuals As System.Collections.Generic.List(Of Crossroads.Model.Individual), ByVal ClinicID As Integer, ByVal IndividualPhalconIDAssociation As System.Collections.Generic.Dictionary(Of String, String), ByVal IndividualChrNumberAssociation As System.Collections.Generic.Dictionary(Of String, String)) As Boolean Implements CommonDataService.ICommonDataService.SendIndividualDataToPhalcon
            Return MyBase.Channel.SendIndividualDataToPhalcon(userName, Individuals, ClinicID, IndividualPhalconIDAssociation, IndividualChrNumberAssociation)
        End Function
        
        ''' <summary>
        ''' Both the queue entry and the template are sent in one request, and the merged text comes
        ''' back as a String built by the service.
        ''' </summary>
        Public Function OperationsCommunicationMailMerge(ByVal CommunicationQueue As Crossroads.Model.CommunicationQueue, ByVal CommunicationTemplate As Crossroads.Model.CommunicationTemplate) As String Implements CommonDataService.ICommonDataService.OperationsCommunicationMailMerge
            Return MyBase.Channel.OperationsCommunicationMailMerge(CommunicationQueue, CommunicationTemplate)
        End Function
        
        ''' <summary>
        ''' Saves the whole list in one request and reports a single Boolean, so the result gives no
        ''' per-report outcome.
        ''' </summary>
        Public Function AddOrUpdateReports(ByVal _Reports As System.Collections.Generic.List(Of Crossroads.Model.Reports)) As Boolean Implements CommonDataService.ICommonDataService.AddOrUpdateReports
            Return MyBase.Channel.AddOrUpdateReports(_Reports)
        End Function
        
        Public Function GetAllReports() As System.Collections.Generic.List(Of Crossroads.Model.Reports) Implements CommonDataService.ICommonDataService.GetAllReports
            Return MyBase.Channel.GetAllReports()
        End Function
        
        ''' <summary>
        ''' Same element type as GetAllReports but a separate operation; which reports each one
        ''' returns is decided by the service.
        ''' </summary>
        Public Function GetAllServerReports() As System.Collections.Generic.List(Of Crossroads.Model.Reports) Implements CommonDataService.ICommonDataService.GetAllServerReports
            Return MyBase.Channel.GetAllServerReports()
        End Function
        
        Public Function GetAllReportTypes() As System.Collections.Generic.List(Of Crossroads.Model.ReportType) Implements CommonDataService.ICommonDataService.GetAllReportTypes
            Return MyBase.Channel.GetAllReportTypes()
        End Function
        
        Public Function GetReportByReportID(ByVal _ReportID As Integer) As Crossroads.Model.Reports Implements CommonDataService.ICommonDataService.GetReportByReportID
            Return MyBase.Channel.GetReportByReportID(_ReportID)
        End Function
        
        ''' <summary>
        ''' Sends the default text itself as the lookup value, together with the language ID, and
        ''' returns whatever text the service chooses.
        ''' </summary>
        Public Function GetLocalizedText(ByVal DefaultText As String, ByVal LanguageID As Integer) As String Implements CommonDataService.ICommonDataService.GetLocalizedText
            Return MyBase.Channel.GetLocalizedText(DefaultText, LanguageID)
        End Function
        
        Public Function SaveImmunizationMessage(ByVal immunizationMessage As Crossroads.Model.ImmunizationMessage) As Boolean Implements CommonDataService.ICommonDataService.SaveImmunizationMessage
            Return MyBase.Channel.SaveImmunizationMessage(immunizationMessage)
        End Function
        
        Public Function GetImmunizationMessage(ByVal ID As Integer) As Crossroads.Model.ImmunizationMessage Implements CommonDataService.ICommonDataService.GetImmunizationMessage
            Return MyBase.Channel.GetImmunizationMessage(ID)
        End Function
        
        ''' <summary>
        ''' Takes an individual ID and returns a list, while GetImmunizationMessage takes the
        ''' message's own ID and returns one object.
        ''' </summary>
        Public Function GetImmunizationMessages(ByVal IndividualID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ImmunizationMessage) Implements CommonDataService.ICommonDataService.GetImmunizationMessages
            Return MyBase.Channel.GetImmunizationMessages(IndividualID)
        End Function
        
        ''' <summary>
        ''' Looks up a local agency by a billing code sent as a String. GetLocalAgencyByID further
        ''' down does the same from an Integer ID.
        ''' </summary>
        Public Function GetLocalAgencybyFinanceBillingCode(ByVal financeBillingCode As String) As Crossroads.Model.LocalAgency Implements CommonDataService.ICommonDataService.GetLocalAgencybyFinanceBillingCode
            Return MyBase.Channel.GetLocalAgencybyFinanceBillingCode(financeBillingCode)
        End Function
        
        ''' <summary>
        ''' The mail message is serialized into the request, and sending happens on the service
        ''' side, not in this process. The Boolean is the service's report of the outcome.
        ''' </summary>
        Public Function SendMail(ByVal serializeableMailMessage As Crossroads.Framework.Network.SerializeableMailMessage) As Boolean Implements CommonDataService.ICommonDataService.SendMail
            Return MyBase.Channel.SendMail(serializeableMailMessage)
        End Function
        
        ''' <summary>
        ''' The availability check runs where the service runs, not on this machine, so the answer
        ''' describes reaching pServerName from the service's host. If the service itself cannot be
        ''' reached, this call throws instead of returning False. pTimeOut is passed through
        ''' unchanged, and its unit is set by the service.
        ''' </summary>
        Public Function IsServerAvailable(ByVal pServerName As String, ByVal pServerPort As Integer, ByVal pTimeOut As Integer) As Boolean Implements CommonDataService.ICommonDataService.IsServerAvailable
            Return MyBase.Channel.IsServerAvailable(pServerName, pServerPort, pTimeOut)
        End Function
        
        ''' <summary>
        ''' Three operations return a single Reports object: by Integer ID, by RDD string, or by
        ''' report name. Only this one takes the RDD.
        ''' </summary>
        Public Function GetReportByRDD(ByVal pRDD As String) As Crossroads.Model.Reports Implements CommonDataService.ICommonDataService.GetReportByRDD
            Return MyBase.Channel.GetReportByRDD(pRDD)
        End Function
        
        Public Function GetReportByReportName(ByVal ReportName As String) As Crossroads.Model.Reports Implements CommonDataService.ICommonDataService.GetReportByReportName
            Return MyBase.Channel.GetReportByReportName(ReportName)
        End Function
        
        ''' <summary>
        ''' IsActiveOnly comes before the ID list. The list is sent as given, and what an empty list
        ''' means is left to the service.
        ''' </summary>
        Public Function GetTipReportColumns(ByVal IsActiveOnly As Boolean, ByVal TipReportColumnIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.Lookup.TipReportColumn) Implements CommonDataService.ICommonDataService.GetTipReportColumns
            Return MyBase.Channel.GetTipReportColumns(IsActiveOnly, TipReportColumnIDs)
        End Function
        
        ''' <summary>
        ''' Same shape as GetTipReportColumns: a Boolean filter, then a list of calculation IDs.
        ''' </summary>
        Public Function GetTipReportColumnCalculations(ByVal IsActiveOnly As Boolean, ByVal TipReportColumnCalculationIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.Lookup.TipReportColumnCalculation) Implements CommonDataService.ICommonDataService.GetTipReportColumnCalculations
            Return MyBase.Channel.GetTipReportColumnCalculations(IsActiveOnly, TipReportColumnCalculationIDs)
        End Function
        
        ''' <summary>
        ''' errorMessage is ByRef, so the text the service returns is written into the caller's
        ''' variable. Pass a variable: an expression makes VB use a temporary, and the message is
        ''' lost. A property is written back only after the call returns.
        ''' </summary>
        Public Function DeleteFileInternal(ByVal relativeFilePath As String, ByRef errorMessage As String) As Boolean Implements CommonDataService.ICommonDataService.DeleteFileInternal
            Return MyBase.Channel.DeleteFileInternal(relativeFilePath, errorMessage)
        End Function
        
        ''' <summary>
        ''' Same pattern as DeleteFileInternal: the Boolean gives the outcome and errorMessage gives
        ''' the reason, if any.
        ''' </summary>
        Public Function DeleteFileUpload(ByVal relativeFilePath As String, ByRef errorMessage As String) As Boolean Implements CommonDataService.ICommonDataService.DeleteFileUpload
            Return MyBase.Channel.DeleteFileUpload(relativeFilePath, errorMessage)
        End Function
        
        Public Function GetUploadedDirectory() As String Implements CommonDataService.ICommonDataService.GetUploadedDirectory
            Return MyBase.Channel.GetUploadedDirectory()
        End Function
        
        Public Function GetCheckOutInfo(ByVal ClinicID As Integer) As DataSyncCheckOutInfo Implements CommonDataService.ICommonDataService.GetCheckOutInfo
            Return MyBase.Channel.GetCheckOutInfo(ClinicID)
        End Function
        
        ''' <summary>
        ''' Server name, server ID and database name all come from the service's reply, so they
        ''' describe whatever the endpoint points at. Constructing the client with a different
        ''' address changes these answers.
        ''' </summary>
        Public Function GetServerName() As String Implements CommonDataService.ICommonDataService.GetServerName
            Return MyBase.Channel.GetServerName()
        End Function
        
        Public Function GetServerID() As Integer Implements CommonDataService.ICommonDataService.GetServerID
            Return MyBase.Channel.GetServerID()
        End Function
        
        Public Function GetDatabaseName() As String Implements CommonDataService.ICommonDataService.GetDatabaseName
            Return MyBase.Channel.GetDatabaseName()
        End Function
        
        ''' <summary>
        ''' Sends the whole batch group object and reads an Integer from the reply. GetBatchGroup
        ''' below fetches a batch group by an Integer ID.
        ''' </summary>
        Public Function AddOrUpdateBatchGroup(ByVal batchGroup As Crossroads.Model.Lookup.BatchGroup) As Integer Implements CommonDataService.ICommonDataService.AddOrUpdateBatchGroup
            Return MyBase.Channel.AddOrUpdateBatchGroup(batchGroup)
        End Function
        
        ''' <summary>
        ''' The machine name is whatever the caller passes; nothing here fills it in. To ask about
        ''' the local machine, pass Environment.MachineName explicitly.
        ''' </summary>
        Public Function GetClientType(ByVal machineName As String) As Crossroads.Model.ClientTypeEnum Implements CommonDataService.ICommonDataService.GetClientType
            Return MyBase.Channel.GetClientType(machineName)
        End Function
        
        ''' <summary>
        ''' Returns all checked-out clinic IDs in one String, not a list. The service decides how
        ''' the IDs are separated, so split it by that rule.
        ''' </summary>
        Public Function GetAllCheckoutedClinicIDs() As String Implements CommonDataService.ICommonDataService.GetAllCheckoutedClinicIDs
            Return MyBase.Channel.GetAllCheckoutedClinicIDs()
        End Function
        
        Public Function GetBatchGroup(ByVal batchGroupId As Integer) As Crossroads.Model.Lookup.BatchGroup Implements CommonDataService.ICommonDataService.GetBatchGroup
            Return MyBase.Channel.GetBatchGroup(batchGroupId)
        End Function
        
        Public Function IsDisconnectedHub() As Boolean Implements CommonDataService.ICommonDataService.IsDisconnectedHub
            Return MyBase.Channel.IsDisconnectedHub()
        End Function
        
        ''' <summary>
        ''' Takes and returns nothing, so the only outcome a caller can observe is whether the call
        ''' completes or throws.
        ''' </summary>
        Public Sub BadServiceCall() Implements CommonDataService.ICommonDataService.BadServiceCall
            MyBase.Channel.BadServiceCall()
        End Sub
        
        Public Function GetApplicationVersion() As String Implements CommonDataService.ICommonDataService.GetApplicationVersion
            Return MyBase.Channel.GetApplicationVersion()
        End Function
        
        ''' <summary>
        ''' Returns raw bytes for a named configuration lookup. This client does no decoding, so
        ''' turning the bytes into objects is left to the caller.
        ''' </summary>
        Public Function GetConfigurationLookup(ByVal Name As String) As Byte() Implements CommonDataService.ICommonDataService.GetConfigurationLookup
            Return MyBase.Channel.GetConfigurationLookup(Name)
        End Function
        
        ''' <summary>
        ''' Two String arguments, TypeName then EntitySetName. Both are strings, so reversing them
        ''' compiles.
        ''' </summary>
        Public Function GetConfigurationLookup2(ByVal TypeName As String, ByVal EntitySetName As String) As Byte() Implements CommonDataService.ICommonDataService.GetConfigurationLookup2
            Return MyBase.Channel.GetConfigurationLookup2(TypeName, EntitySetName)
        End Function
        
        ''' <summary>
        ''' Unfiltered county list, so the message size limit noted on the other GetAll operations
        ''' applies.
        ''' </summary>
        Public Function GetAllCounties() As System.Collections.Generic.List(Of Crossroads.Model.County) Implements CommonDataService.ICommonDataService.GetAllCounties
            Return MyBase.Channel.GetAllCounties()
        End Function
        
        ''' <summary>
        ''' IDs is sent as one list in a single request, and an empty list is passed on as is.
        ''' </summary>
        Public Function GetAllCountiesFilterByStateID(ByVal IDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.County) Implements CommonDataService.ICommonDataService.GetAllCountiesFilterByStateID
            Return MyBase.Channel.GetAllCountiesFilterByStateID(IDs)
        End Function
        
        ''' <summary>
        ''' The FIPS code travels as a String, so a code such as "01001" keeps its leading zero. As
        ''' an Integer it would become 1001.
        ''' </summary>
        Public Function GetCountyByFipsCode(ByVal fipsCode As String) As Crossroads.Model.County Implements CommonDataService.ICommonDataService.GetCountyByFipsCode
            Return MyBase.Channel.GetCountyByFipsCode(fipsCode)
        End Function
        
        ''' <summary>
        ''' Returns a Dictionary keyed by county ID, so an ID that appears twice in countyIDs can
        ''' appear only once as a key. GetCountyIDsByFipsCodes gives the reverse mapping.
        ''' </summary>
        Public Function GetFipsCodesByCountyIDs(ByVal countyIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.Dictionary(Of Integer, String) Implements CommonDataService.ICommonDataService.GetFipsCodesByCountyIDs
            Return MyBase.Channel.GetFipsCodesByCountyIDs(countyIDs)
        End Function
        
        ''' <summary>
        ''' Keys are the FIPS strings compared by the Dictionary's default ordinal comparer, so
        ''' "01001" and "1001" are different keys.
        ''' </summary>
        Public Function GetCountyIDsByFipsCodes(ByVal fipsCodes As System.Collections.Generic.List(Of String)) As System.Collections.Generic.Dictionary(Of String, Integer) Implements CommonDataService.ICommonDataService.GetCountyIDsByFipsCodes
            Return MyBase.Channel.GetCountyIDsByFipsCodes(fipsCodes)
        End Function
        
        ''' <summary>
        ''' ZIP codes are Strings throughout this group, which keeps leading zeros such as in
        ''' "01234". Converting them to Integer would drop those zeros.
        ''' </summary>
        Public Function GetZipCodeData(ByVal Zip As String) As Crossroads.Model.ZipCode Implements CommonDataService.ICommonDataService.GetZipCodeData
            Return MyBase.Channel.GetZipCodeData(Zip)
        End Function
        
        Public Function GetAllZipcodes() As System.Collections.Generic.List(Of Crossroads.Model.ZipCode) Implements CommonDataService.ICommonDataService.GetAllZipcodes
            Return MyBase.Channel.GetAllZipcodes()
        End Function
        
        ''' <summary>
        ''' Maps zip code IDs to zip strings. Duplicate IDs in zipCodeIDs collapse to one key in the
        ''' result, and GetIDsByZipCodes goes the other way.
        ''' </summary>
        Public Function GetZipCodesByID(ByVal zipCodeIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.Dictionary(Of Integer, String) Implements CommonDataService.ICommonDataService.GetZipCodesByID
            Return MyBase.Channel.GetZipCodesByID(zipCodeIDs)
        End Function
        
        Public Function GetIDsByZipCodes(ByVal zipCodes As System.Collections.Generic.List(Of String)) As System.Collections.Generic.Dictionary(Of String, Integer) Implements CommonDataService.ICommonDataService.GetIDsByZipCodes
            Return MyBase.Channel.GetIDsByZipCodes(zipCodes)
        End Function
        
        ''' <summary>
        ''' StateIDs is sent as one list. The result can be large, so the binding's message size
        ''' limit applies as it does for the GetAll operations.
        ''' </summary>
        Public Function GetAllZipCodesByStateIDs(ByVal StateIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.ZipCode) Implements CommonDataService.ICommonDataService.GetAllZipCodesByStateIDs
            Return MyBase.Channel.GetAllZipCodesByStateIDs(StateIDs)
        End Function
        
        ''' <summary>
        ''' Like GetZipCodeData, takes a ZIP string and returns one ZipCode, but it is a separate
        ''' contract operation.
        ''' </summary>
        Public Function GetZipCodeByCode(ByVal ZIPCode As String) As Crossroads.Model.ZipCode Implements CommonDataService.ICommonDataService.GetZipCodeByCode
            Return MyBase.Channel.GetZipCodeByCode(ZIPCode)
        End Function
        
        Public Function GetZipcodesByCity(ByVal City As String) As System.Collections.Generic.List(Of Crossroads.Model.ZipCode) Implements CommonDataService.ICommonDataService.GetZipcodesByCity
            Return MyBase.Channel.GetZipcodesByCity(City)
        End Function
        
        Public Function GetZipcodesByCounty(ByVal CountyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ZipCode) Implements CommonDataService.ICommonDataService.GetZipcodesByCounty
            Return MyBase.Channel.GetZipcodesByCounty(CountyID)
        End Function
        
        Public Function GetStateZipcodes(ByVal StateID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ZipCode) Implements CommonDataService.ICommonDataService.GetStateZipcodes
            Return MyBase.Channel.GetStateZipcodes(StateID)
        End Function
        
        ''' <summary>
        ''' Returns a Date, not Nullable(Of Date), so the reply always carries some Date value and
        ''' cannot signal that none exists.
        ''' </summary>
        Public Function GetStateZipcodesLatestUpdate(ByVal StateID As Integer) As Date Implements CommonDataService.ICommonDataService.GetStateZipcodesLatestUpdate
            Return MyBase.Channel.GetStateZipcodesLatestUpdate(StateID)
        End Function
        
        ''' <summary>
        ''' Returns no result, so success is known only from the absence of an exception. The new
        ''' individual ID comes first, and the possible matches follow as a list.
        ''' </summary>
        Public Sub WriteAudit(ByVal NewIndividualID As Integer, ByVal PossibleMatchedIndividualIDs As System.Collections.Generic.List(Of Integer)) Implements CommonDataService.ICommonDataService.WriteAudit
            MyBase.Channel.WriteAudit(NewIndividualID, PossibleMatchedIndividualIDs)
        End Sub
        
        Public Function GetClinicConfiguration(ByVal ClinicID As Integer) As Crossroads.Model.ClinicConfiguration Implements CommonDataService.ICommonDataService.GetClinicConfiguration
            Return MyBase.Channel.GetClinicConfiguration(ClinicID)
        End Function
        
        ''' <summary>
        ''' Returns a Date for one clinic's configuration, while GetClinicConfiguration returns the
        ''' configuration itself for the same ClinicID.
        ''' </summary>
        Public Function GetClinicConfigurationTimeStamp(ByVal ClinicID As Integer) As Date Implements CommonDataService.ICommonDataService.GetClinicConfigurationTimeStamp
            Return MyBase.Channel.GetClinicConfigurationTimeStamp(ClinicID)
        End Function
        
        Public Function GetAllAutomatedProcessingTasks() As System.Collections.Generic.List(Of Crossroads.Model.AutomatedProcessingTask) Implements CommonDataService.ICommonDataService.GetAllAutomatedProcessingTasks
            Return MyBase.Channel.GetAllAutomatedProcessingTasks()
        End Function
        
        ''' <summary>
        ''' fileContents and errorMessage are both ByRef outputs. After the call, fileContents holds
        ''' the text from the reply and errorMessage holds any error text. Pass variables for both,
        ''' because expressions lose the written-back values.
        ''' </summary>
        Public Function ReadAllTextInternal(ByVal relativeFilePath As String, ByRef fileContents As String, ByRef errorMessage As String) As Boolean Implements CommonDataService.ICommonDataService.ReadAllTextInternal
            Return MyBase.Channel.ReadAllTextInternal(relativeFilePath, fileContents, errorMessage)
        End Function
        
        ''' <summary>
        ''' Same output pattern as ReadAllTextInternal, but the path parameter is filePath instead
        ''' of relativeFilePath.
        ''' </summary>
        Public Function ReadAllTextUpload(ByVal filePath As String, ByRef fileContents As String, ByRef errorMessage As String) As Boolean Implements CommonDataService.ICommonDataService.ReadAllTextUpload
            Return MyBase.Channel.ReadAllTextUpload(filePath, fileContents, errorMessage)
        End Function
        
        ''' <summary>
        ''' fileName is ByRef here, so the reply can change the caller's file name variable. Read it
        ''' after the call rather than relying on the value passed in.
        ''' </summary>
        Public Function WriteAllTextInternal(ByRef fileName As String, ByVal fileContents As String, ByRef errorMessage As String) As Boolean Implements CommonDataService.ICommonDataService.WriteAllTextInternal
            Return MyBase.Channel.WriteAllTextInternal(fileName, fileContents, errorMessage)
        End Function
        
        ''' <summary>
        ''' Same pattern as WriteAllTextInternal: the reply may change both fileName and
        ''' errorMessage.
        ''' </summary>
        Public Function WriteAllTextUpload(ByRef fileName As String, ByVal fileContents As String, ByRef errorMessage As String) As Boolean Implements CommonDataService.ICommonDataService.WriteAllTextUpload
            Return MyBase.Channel.WriteAllTextUpload(fileName, fileContents, errorMessage)
        End Function
        
        ''' <summary>
        ''' Takes the task type as an enum, plus the execution date. Nothing comes back, so a caller
        ''' cannot read the stored date from this call.
        ''' </summary>
        Public Sub UpdateAutomatedProcessingTaskLastExecutionDate(ByVal AutomatedProcessingTaskType As Crossroads.Model.AutomatedProcessingType, ByVal ExecutedDate As Date) Implements CommonDataService.ICommonDataService.UpdateAutomatedProcessingTaskLastExecutionDate
            MyBase.Channel.UpdateAutomatedProcessingTaskLastExecutionDate(AutomatedProcessingTaskType, ExecutedDate)
        End Sub
        
        Public Function GetConfiguration() As Crossroads.Model.Configuration Implements CommonDataService.ICommonDataService.GetConfiguration
            Return MyBase.Channel.GetConfiguration()
        End Function
        
        ''' <summary>
        ''' Returns a plain Date with no Nullable wrapper, so it always carries a value.
        ''' </summary>
        Public Function GetConfigurationLatestUpdate() As Date Implements CommonDataService.ICommonDataService.GetConfigurationLatestUpdate
            Return MyBase.Channel.GetConfigurationLatestUpdate()
        End Function
        
        ''' <summary>
        ''' The Date comes from the service's reply, so it reflects the service's clock rather than
        ''' this machine's, and the two can differ.
        ''' </summary>
        Public Function GetServerTime() As Date Implements CommonDataService.ICommonDataService.GetServerTime
            Return MyBase.Channel.GetServerTime()
        End Function
        
        Public Function GetFoodListForConfiguration(ByVal FoodTypeID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Food) Implements CommonDataService.ICommonDataService.GetFoodListForConfiguration
            Return MyBase.Channel.GetFoodListForConfiguration(FoodTypeID)
        End Function
        
        ''' <summary>
        ''' Adds an AsOfDate to the FoodTypeID that GetFoodListForConfiguration takes, and the Date
        ''' is sent with the request as given.
        ''' </summary>
        Public Function GetFoodListForMerging(ByVal FoodTypeID As Integer, ByVal AsOfDate As Date) As System.Collections.Generic.List(Of Crossroads.Model.Food) Implements CommonDataService.ICommonDataService.GetFoodListForMerging
            Return MyBase.Channel.GetFoodListForMerging(FoodTypeID, AsOfDate)
        End Function
        
        Public Function GetPrintLabelTypes() As System.Collections.Generic.List(Of Crossroads.Model.Lookup.PrintLabelType) Implements CommonDataService.ICommonDataService.GetPrintLabelTypes
            Return MyBase.Channel.GetPrintLabelTypes()
        End Function
        
        Public Function GetSurveyDistribtuionSystems() As System.Collections.Generic.List(Of Crossroads.Model.Lookup.SurveyDistributionSystem) Implements CommonDataService.ICommonDataService.GetSurveyDistribtuionSystems
            Return MyBase.Channel.GetSurveyDistribtuionSystems()
        End Function
        
        Public Function GetHL7LookupList() As System.Collections.Generic.List(Of Crossroads.Model.HL7Lookup) Implements CommonDataService.ICommonDataService.GetHL7LookupList
            Return MyBase.Channel.GetHL7LookupList()
        End Function
        
        ''' <summary>
        ''' Looks up family data by a String message control ID, the same kind of key
        ''' GetPhalconMessages filters on.
        ''' </summary>
        Public Function GetFamilyDataByPhalconMessageControlID(ByVal MessageControlID As String) As Crossroads.Model.PhalconFamilyData Implements CommonDataService.ICommonDataService.GetFamilyDataByPhalconMessageControlID
            Return MyBase.Channel.GetFamilyDataByPhalconMessageControlID(MessageControlID)
        End Function
        
        Public Function GetAllCountiesLatestUpdate() As Date Implements CommonDataService.ICommonDataService.GetAllCountiesLatestUpdate
            Return MyBase.Channel.GetAllCountiesLatestUpdate()
        End Function
        
        ''' <summary>
        ''' Sends the plain String to the service and gets bytes back. No key or algorithm exists in
        ''' this client, so all encryption and decryption happen on the service side.
        ''' </summary>
        Public Function Encrypt(ByVal UnencryptedValue As String) As Byte() Implements CommonDataService.ICommonDataService.Encrypt
            Return MyBase.Channel.Encrypt(UnencryptedValue)
        End Function
        
        ''' <summary>
        ''' Takes a Byte() and returns the String the service produces. The bytes are sent as given,
        ''' with no check here.
        ''' </summary>
        Public Function Decrypt(ByVal EncryptedValue As Byte()) As String Implements CommonDataService.ICommonDataService.Decrypt
            Return MyBase.Channel.Decrypt(EncryptedValue)
        End Function
        
        ''' <summary>
        ''' The file content is a List(Of Byte), not the Byte() used by Encrypt and the
        ''' configuration lookups, so callers holding an array must convert it, for example with
        ''' ToList. The String result comes from the service.
        ''' </summary>
        Public Function WriteFile(ByVal listOfBytes As System.Collections.Generic.List(Of Byte), ByVal filename As String) As String Implements CommonDataService.ICommonDataService.WriteFile
            Return MyBase.Channel.WriteFile(listOfBytes, filename)
        End Function
        
        Public Function GetLocalAgencies() As System.Collections.Generic.List(Of Crossroads.Model.LocalAgency) Implements CommonDataService.ICommonDataService.GetLocalAgencies
            Return MyBase.Channel.GetLocalAgencies()
        End Function
        
        Public Function GetLocalAgencyByID(ByVal LocalAgencyID As Integer) As Crossroads.Model.LocalAgency Implements CommonDataService.ICommonDataService.GetLocalAgencyByID
            Return MyBase.Channel.GetLocalAgencyByID(LocalAgencyID)
        End Function
        
        Public Function GetStateAgencyByID(ByVal StateAgencyID As Integer) As Crossroads.Model.StateAgency Implements CommonDataService.ICommonDataService.GetStateAgencyByID
            Return MyBase.Channel.GetStateAgencyByID(StateAgencyID)
        End Function
        
        Public Function GetClinicsForAgency(ByVal AgencyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Clinic) Implements CommonDataService.ICommonDataService.GetClinicsForAgency
            Return MyBase.Channel.GetClinicsForAgency(AgencyID)
        End Function
        
        Public Function GetAgenciesForState(ByVal StateID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.LocalAgency) Implements CommonDataService.ICommonDataService.GetAgenciesForState
            Return MyBase.Channel.GetAgenciesForState(StateID)
        End Function
        
        Public Function GetStateAgencies() As System.Collections.Generic.List(Of Crossroads.Model.StateAgency) Implements CommonDataService.ICommonDataService.GetStateAgencies
            Return MyBase.Channel.GetStateAgencies()
        End Function
        
        ''' <summary>
        ''' Unfiltered clinic list, so the binding's message size limit applies to the whole reply.
        ''' </summary>
        Public Function GetAllClinics() As System.Collections.Generic.List(Of Crossroads.Model.Clinic) Implements CommonDataService.ICommonDataService.GetAllClinics
            Return MyBase.Channel.GetAllClinics()
        End Function
        
        Public Function GetClinicByID(ByVal ClinicID As Integer) As Crossroads.Model.Clinic Implements CommonDataService.ICommonDataService.GetClinicByID
            Return MyBase.Channel.GetClinicByID(ClinicID)
        End Function
        
        ''' <summary>
        ''' Returns three lists in one Tuple: Item1 holds StateAgency objects, Item2 LocalAgency
        ''' objects and Item3 Clinic objects. One round trip replaces three separate calls.
        ''' </summary>
        Public Function GetAllStateAgencyLocalAgencyClinicNamesAndAlternateIds() As System.Tuple(Of System.Collections.Generic.List(Of Crossroads.Model.StateAgency), System.Collections.Generic.List(Of Crossroads.Model.LocalAgency), System.Collections.Generic.List(Of Crossroads.Model.Clinic)) Implements CommonDataService.ICommonDataService.GetAllStateAgencyLocalAgencyClinicNamesAndAlternateIds
            Return MyBase.Channel.GetAllStateAgencyLocalAgencyClinicNamesAndAlternateIds()
        End Function
        
        Public Function GetAllReferenceTables() As System.Collections.Generic.List(Of Crossroads.Model.Lookup.ReferenceTable) Implements CommonDataService.ICommonDataService.GetAllReferenceTables
            Return MyBase.Channel.GetAllReferenceTables()
        End Function
        
        ''' <summary>
        ''' Returns a DataTable built from the reply. whereClause is a String forwarded as is, so
        ''' what it may contain is decided by the service.
        ''' </summary>
        Public Function GetAllRecordsForReferenceTable(ByVal tableName As String, ByVal whereClause As String) As System.Data.DataTable Implements CommonDataService.ICommonDataService.GetAllRecordsForReferenceTable
            Return MyBase.Channel.GetAllRecordsForReferenceTable(tableName, whereClause)
        End Function
        
        ''' <summary>
        ''' Takes the same table name and where clause as GetAllRecordsForReferenceTable, plus a
        ''' list of foreign table names. It returns a DataSet, so the result can hold several
        ''' tables.
        ''' </summary>
        Public Function GetReferenceTableData(ByVal tableName As String, ByVal whereClause As String, ByVal foreignTableNames As System.Collections.Generic.List(Of String)) As System.Data.DataSet Implements CommonDataService.ICommonDataService.GetReferenceTableData
            Return MyBase.Channel.GetReferenceTableData(tableName, whereClause, foreignTableNames)
        End Function
        
        Public Function GetTableSchemaInformation(ByVal TableName As String) As System.Data.DataTable Implements CommonDataService.ICommonDataService.GetTableSchemaInformation
            Return MyBase.Channel.GetTableSchemaInformation(TableName)
        End Function
        
        ''' <summary>
        ''' Sends the whole DataTable in the request. A DataTable can be serialized only when its
        ''' TableName is set, so an unnamed table fails before anything reaches the service.
        ''' </summary>
        Public Sub PersistReferenceTableData(ByVal dt As System.Data.DataTable) Implements CommonDataService.ICommonDataService.PersistReferenceTableData
            MyBase.Channel.PersistReferenceTableData(dt)
        End Sub
        
        ''' <summary>
        ''' Takes the ZIP as a String, like the zip code operations above, and returns one County.
        ''' </summary>
        Public Function GetCountyByZipCode(ByVal zip As String) As Crossroads.Model.County Implements CommonDataService.ICommonDataService.GetCountyByZipCode
            Return MyBase.Channel.GetCountyByZipCode(zip)
        End Function
        
        ''' <summary>
        ''' The whole system configuration travels as a single String, and GetSystemConfiguration
        ''' returns it the same way. Neither call parses it here.
        ''' </summary>
        Public Sub SaveSystemConfiguration(ByVal SystemConfiguration As String) Implements CommonDataService.ICommonDataService.SaveSystemConfiguration
            MyBase.Channel.SaveSystemConfiguration(SystemConfiguration)
        End Sub
        
        Public Function GetSystemConfiguration() As String Implements CommonDataService.ICommonDataService.GetSystemConfiguration
            Return MyBase.Channel.GetSystemConfiguration()
        End Function
        
        Public Function IsForcePaymentsMultipleChecks() As Boolean Implements CommonDataService.ICommonDataService.IsForcePaymentsMultipleChecks
            Return MyBase.Channel.IsForcePaymentsMultipleChecks()
        End Function
        
        ''' <summary>
        ''' Returns an AlertFamily from the reply. The argument is ByVal and is not reassigned, so
        ''' use the returned object to see what the service stored. The same holds for
        ''' UpdateAlertFamily and both vendor alert operations.
        ''' </summary>
        Public Function SaveAlertFamily(ByVal alertFamily As Crossroads.Model.AlertFamily) As Crossroads.Model.AlertFamily Implements CommonDataService.ICommonDataService.SaveAlertFamily
            Return MyBase.Channel.SaveAlertFamily(alertFamily)
        End Function
        
        ''' <summary>
        ''' The AlertStatus enum is sent with the family ID, and the returned list holds whatever
        ''' alerts the service matches to both.
        ''' </summary>
        Public Function GetAlertsforFamily(ByVal familyId As Integer, ByVal status As Crossroads.Model.AlertStatus) As System.Collections.Generic.List(Of Crossroads.Model.AlertFamily) Implements CommonDataService.ICommonDataService.GetAlertsforFamily
            Return MyBase.Channel.GetAlertsforFamily(familyId, status)
        End Function
        
        Public Function UpdateAlertFamily(ByVal alertFamily As Crossroads.Model.AlertFamily) As Crossroads.Model.AlertFamily Implements CommonDataService.ICommonDataService.UpdateAlertFamily
            Return MyBase.Channel.UpdateAlertFamily(alertFamily)
        End Function
        
        Public Function SaveAlertVendor(ByVal alertVendor As Crossroads.Model.AlertVendor) As Crossroads.Model.AlertVendor Implements CommonDataService.ICommonDataService.SaveAlertVendor
            Return MyBase.Channel.SaveAlertVendor(alertVendor)
        End Function
        
        ''' <summary>
        ''' Vendor counterpart of GetAlertsforFamily, with the same AlertStatus filter.
        ''' </summary>
        Public Function GetAlertsforVendor(ByVal VendorId As Integer, ByVal status As Crossroads.Model.AlertStatus) As System.Collections.Generic.List(Of Crossroads.Model.AlertVendor) Implements CommonDataService.ICommonDataService.GetAlertsforVendor
            Return MyBase.Channel.GetAlertsforVendor(VendorId, status)
        End Function
        
        Public Function UpdateAlertVendor(ByVal alertVendor As Crossroads.Model.AlertVendor) As Crossroads.Model.AlertVendor Implements CommonDataService.ICommonDataService.UpdateAlertVendor
            Return MyBase.Channel.UpdateAlertVendor(alertVendor)
        End Function
        
        ''' <summary>
        ''' Takes no arguments and returns nothing. Whatever work it triggers runs on the service,
        ''' and the caller learns only whether the call completed or threw.
        ''' </summary>
        Public Sub VendorBatch_UpdateReminderAlertTasks() Implements CommonDataService.ICommonDataService.VendorBatch_UpdateReminderAlertTasks
            MyBase.Channel.VendorBatch_UpdateReminderAlertTasks()
        End Sub
        
        Public Function AddOrUpdateReminderAlertTask(ByVal ReminderTask As Crossroads.Model.ReminderAlertTask) As Integer Implements CommonDataService.ICommonDataService.AddOrUpdateReminderAlertTask
            Return MyBase.Channel.AddOrUpdateReminderAlertTask(ReminderTask)
        End Function
        
        Public Function GetAllWICTasks(ByVal UserID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.WICTask) Implements CommonDataService.ICommonDataService.GetAllWICTasks
            Return MyBase.Channel.GetAllWICTasks(UserID)
        End Function
        
        ''' <summary>
        ''' Like GetAllWICTasks, takes a UserID and returns a WICTask list, but it is a distinct
        ''' operation; any difference between the two lies with the service.
        ''' </summary>
        Public Function GetTasksVisibleToUserByID(ByVal UserID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.WICTask) Implements CommonDataService.ICommonDataService.GetTasksVisibleToUserByID
            Return MyBase.Channel.GetTasksVisibleToUserByID(UserID)
        End Function
        
        ''' <summary>
        ''' Returns three plain Integers as Item1, Item2 and Item3. None of them can be empty, and
        ''' their meaning is set by the service.
        ''' </summary>
        Public Function GetTasksVisibleToUserByIDAndPriorityLevels(ByVal UserID As Integer, ByVal SelectedLocalAgencyID As Integer) As System.Tuple(Of Integer, Integer, Integer) Implements CommonDataService.ICommonDataService.GetTasksVisibleToUserByIDAndPriorityLevels
            Return MyBase.Channel.GetTasksVisibleToUserByIDAndPriorityLevels(UserID, SelectedLocalAgencyID)
        End Function
        
        ''' <summary>
        ''' Same arguments as GetWICTasksByPriority but returns only a count, so a caller can check
        ''' the size before asking for the list.
        ''' </summary>
        Public Function GetWICTasksByPriorityCount(ByVal PriorityLevelID As Integer, ByVal AppRoles As System.Collections.Generic.List(Of Crossroads.Model.AppRoleAppPermissionAccessLevel)) As Integer Implements CommonDataService.ICommonDataService.GetWICTasksByPriorityCount
            Return MyBase.Channel.GetWICTasksByPriorityCount(PriorityLevelID, AppRoles)
        End Function
        
        Public Function GetWICTasksByPriority(ByVal PriorityLevelID As Integer, ByVal AppRoles As System.Collections.Generic.List(Of Crossroads.Model.AppRoleAppPermissionAccessLevel)) As System.Collections.Generic.List(Of Crossroads.Model.WICTask) Implements CommonDataService.ICommonDataService.GetWICTasksByPriority
            Return MyBase.Channel.GetWICTasksByPriority(PriorityLevelID, AppRoles)
        End Function
        
        ''' <summary>
        ''' Uses the same role-list filter as the priority queries, keyed by task type here and by
        ''' status in the next operation.
        ''' </summary>
        Public Function GetWICTasksByTaskType(ByVal TaskTypeID As Integer, ByVal AppRoles As System.Collections.Generic.List(Of Crossroads.Model.AppRoleAppPermissionAccessLevel)) As System.Collections.Generic.List(Of Crossroads.Model.WICTask) Implements CommonDataService.ICommonDataService.GetWICTasksByTaskType
            Return MyBase.Channel.GetWICTasksByTaskType(TaskTypeID, AppRoles)
        End Function
        
        Public Function GetWICTasksByStatus(ByVal StatusID As Integer, ByVal AppRoles As System.Collections.Generic.List(Of Crossroads.Model.AppRoleAppPermissionAccessLevel)) As System.Collections.Generic.List(Of Crossroads.Model.WICTask) Implements CommonDataService.ICommonDataService.GetWICTasksByStatus
            Return MyBase.Channel.GetWICTasksByStatus(StatusID, AppRoles)
        End Function
        
        ''' <summary>
        ''' Sends a criteria object and gets back one ReminderAlertTask, so the request and result
        ''' are different types.
        ''' </summary>
        Public Function GetReminderTask(ByVal _VendorTask As Crossroads.Model.ReminderAlertTaskCriteria) As Crossroads.Model.ReminderAlertTask Implements CommonDataService.ICommonDataService.GetReminderTask
            Return MyBase.Channel.GetReminderTask(_VendorTask)
        End Function
        
        ''' <summary>
        ''' Returns the WICTask from the reply. The argument is not reassigned, so anything the
        ''' service fills in appears only on the returned object.
        ''' </summary>
        Public Function CreateNewVendorTask(ByVal WICTask As Crossroads.Model.WICTask) As Crossroads.Model.WICTask Implements CommonDataService.ICommonDataService.CreateNewVendorTask
            Return MyBase.Channel.CreateNewVendorTask(WICTask)
        End Function
        
        ''' <summary>
        ''' Takes the whole list and returns nothing, so per-task outcomes are not visible to the
        ''' caller.
        ''' </summary>
        Public Sub UpdateVendorTask(ByVal VendorTasks As System.Collections.Generic.List(Of Crossroads.Model.WICTask)) Implements CommonDataService.ICommonDataService.UpdateVendorTask
            MyBase.Channel.UpdateVendorTask(VendorTasks)
        End Sub
        
        Public Function GetTaskType(ByVal TaskTypeID As Integer) As Crossroads.Model.WICTaskType Implements CommonDataService.ICommonDataService.GetTaskType
            Return MyBase.Channel.GetTaskType(TaskTypeID)
        End Function
        
        Public Function GetAllTaskType() As System.Collections.Generic.List(Of Crossroads.Model.WICTaskType) Implements CommonDataService.ICommonDataService.GetAllTaskType
            Return MyBase.Channel.GetAllTaskType()
        End Function
        
        Public Sub ClearTask(ByVal Task As Crossroads.Model.WICTask) Implements CommonDataService.ICommonDataService.ClearTask
            MyBase.Channel.ClearTask(Task)
        End Sub
        
        ''' <summary>
        ''' AddOrUpdateWICTask and AddOrUpdateVendorWICTask have identical signatures; only the
        ''' contract operation differs.
        ''' </summary>
        Public Function AddOrUpdateWICTask(ByVal Task As Crossroads.Model.WICTask) As Crossroads.Model.WICTask Implements CommonDataService.ICommonDataService.AddOrUpdateWICTask
            Return MyBase.Channel.AddOrUpdateWICTask(Task)
        End Function
        
        Public Function AddOrUpdateVendorWICTask(ByVal Task As Crossroads.Model.WICTask) As Crossroads.Model.WICTask Implements CommonDataService.ICommonDataService.AddOrUpdateVendorWICTask
            Return MyBase.Channel.AddOrUpdateVendorWICTask(Task)
        End Function
        
        Public Function GetFtpConfig(ByVal FtpConfigTypeID As Integer) As Crossroads.Model.FtpConfig Implements CommonDataService.ICommonDataService.GetFtpConfig
            Return MyBase.Channel.GetFtpConfig(FtpConfigTypeID)
        End Function
        
        ''' <summary>
        ''' Returns an Integer from the reply for the saved FtpConfig. GetFtpConfig reads a config
        ''' back by its type ID.
        ''' </summary>
        Public Function InsertOrUpdateFtpConfig(ByVal ftpConfig As Crossroads.Model.FtpConfig) As Integer Implements CommonDataService.ICommonDataService.InsertOrUpdateFtpConfig
            Return MyBase.Channel.InsertOrUpdateFtpConfig(ftpConfig)
        End Function
        
        Public Function GetComments(ByVal commentThreadID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Comment) Implements CommonDataService.ICommonDataService.GetComments
            Return MyBase.Channel.GetComments(commentThreadID)
        End Function
        
        ''' <summary>
        ''' Takes a list of thread IDs and returns one flat List(Of Comment) rather than one list
        ''' per thread.
        ''' </summary>
        Public Function GetCommentsByCommentThreadIdList(ByVal commentThreadIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.Comment) Implements CommonDataService.ICommonDataService.GetCommentsByCommentThreadIdList
            Return MyBase.Channel.GetCommentsByCommentThreadIdList(commentThreadIDs)
        End Function
        
        ''' <summary>
        ''' commentTrackingID is ByRef, so the value the reply carries replaces the caller's
        ''' variable. Pass a variable and read it after the call. The Integer result is a separate
        ''' value from that tracking ID.
        ''' </summary>
        Public Function AddComment(ByVal commentThreadID As Integer, ByVal newComment As Crossroads.Model.Comment, ByRef commentTrackingID As String) As Integer Implements CommonDataService.ICommonDataService.AddComment
            Return MyBase.Channel.AddComment(commentThreadID, newComment, commentTrackingID)
        End Function
        
        ''' <summary>
        ''' commentIDs and commentTrackingIDs are ByRef lists. After the call, the caller's
        ''' variables refer to the lists read from the reply, so references kept to the lists passed
        ''' in do not see the results. The Boolean reports on the call as a whole.
        ''' </summary>
        Public Function AddOrUpdateComments(ByVal commentThreadID As Integer, ByVal comments As System.Collections.Generic.List(Of Crossroads.Model.Comment), ByRef commentIDs As System.Collections.Generic.List(Of Integer), ByRef commentTrackingIDs As System.Collections.Generic.List(Of String)) As Boolean Implements CommonDataService.ICommonDataService.AddOrUpdateComments
            Return MyBase.Channel.AddOrUpdateComments(commentThreadID, comments, commentIDs, commentTrackingIDs)
        End Function
        
        Public Function AddOrUpdateCommentThread(ByVal commentThread As Crossroads.Model.CommentThread) As Integer Implements CommonDataService.ICommonDataService.AddOrUpdateCommentThread
            Return MyBase.Channel.AddOrUpdateCommentThread(commentThread)
        End Function
        
        ''' <summary>
        ''' Returns a Dictionary keyed by ParticipantCommentType, so each type appears at most once
        ''' and maps to its list of threads. The two Booleans come in the order IsFosterChild then
        ''' IsIndividualChild, and swapping them compiles.
        ''' </summary>
        Public Function GetParticipantComments(ByVal FamilyID As Integer, ByVal IndividualID As Integer, ByVal IsFosterChild As Boolean, ByVal IsIndividualChild As Boolean, ByVal CommentType As Crossroads.Model.ParticipantCommentType) As System.Collections.Generic.Dictionary(Of Crossroads.Model.ParticipantCommentType, System.Collections.Generic.List(Of Crossroads.Model.CommentThread)) Implements CommonDataService.ICommonDataService.GetParticipantComments
            Return MyBase.Channel.GetParticipantComments(FamilyID, IndividualID, IsFosterChild, IsIndividualChild, CommentType)
        End Function
        
        ''' <summary>
        ''' Sends a Decimal quantity and gets back a MaximumQuantityPerFI object.
        ''' SaveOrUpdateMaximumQuantityPerFI works the other way round: it takes the object and
        ''' returns an Integer.
        ''' </summary>
        Public Function AddMaximumQuantityPerFI(ByVal maximumQuantity As Decimal) As Crossroads.Model.Lookup.MaximumQuantityPerFI Implements CommonDataService.ICommonDataService.AddMaximumQuantityPerFI
            Return MyBase.Channel.AddMaximumQuantityPerFI(maximumQuantity)
        End Function
        
        Public Function SaveOrUpdateMaximumQuantityPerFI(ByVal MaximumQuantityPerFI As Crossroads.Model.Lookup.MaximumQuantityPerFI) As Integer Implements CommonDataService.ICommonDataService.SaveOrUpdateMaximumQuantityPerFI
            Return MyBase.Channel.SaveOrUpdateMaximumQuantityPerFI(MaximumQuantityPerFI)
        End Function
        
        ''' <summary>
        ''' Returns a Boolean rather than a log entry, so it gives only a yes-or-no answer from the
        ''' service for that file name and batch process value.
        ''' </summary>
        Public Function GetBatchProcessLogByBatchFileName(ByVal BatchFileName As String, ByVal BatchProcessID As Crossroads.Model.Lookup.BatchProcessEnum) As Boolean Implements CommonDataService.ICommonDataService.GetBatchProcessLogByBatchFileName
            Return MyBase.Channel.GetBatchProcessLogByBatchFileName(BatchFileName, BatchProcessID)
        End Function
        
        ''' <summary>
        ''' stateId, localAgencyId and clinicId are all Integer and must stay in that order.
        ''' GetDashboardNewsList and GetAllUnExpiredNews take the same three in the same order.
        ''' </summary>
        Public Function GetAllNews(ByVal stateId As Integer, ByVal localAgencyId As Integer, ByVal clinicId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.News) Implements CommonDataService.ICommonDataService.GetAllNews
            Return MyBase.Channel.GetAllNews(stateId, localAgencyId, clinicId)
        End Function
        
        Public Function GetNewsbyId(ByVal newsId As Integer) As Crossroads.Model.News Implements CommonDataService.ICommonDataService.GetNewsbyId
            Return MyBase.Channel.GetNewsbyId(newsId)
        End Function
        
        Public Function GetDashboardNewsList(ByVal stateId As Integer, ByVal localAgencyId As Integer, ByVal clinicId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.News) Implements CommonDataService.ICommonDataService.GetDashboardNewsList
            Return MyBase.Channel.GetDashboardNewsList(stateId, localAgencyId, clinicId)
        End Function
        
        ''' <summary>
        ''' Returns the News object from the reply. The argument is not reassigned, so read the
        ''' result for anything the service sets.
        ''' </summary>
        Public Function SaveorUpdateNews(ByVal news As Crossroads.Model.News) As Crossroads.Model.News Implements CommonDataService.ICommonDataService.SaveorUpdateNews
            Return MyBase.Channel.SaveorUpdateNews(news)
        End Function
        
        Public Function DeleteNewsbyId(ByVal newsId As Integer) As Boolean Implements CommonDataService.ICommonDataService.DeleteNewsbyId
            Return MyBase.Channel.DeleteNewsbyId(newsId)
        End Function
        
        Public Function GetAllUnExpiredNews(ByVal stateId As Integer, ByVal localAgencyId As Integer, ByVal clinicId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.News) Implements CommonDataService.ICommonDataService.GetAllUnExpiredNews
            Return MyBase.Channel.GetAllUnExpiredNews(stateId, localAgencyId, clinicId)
        End Function
        
        Public Function GetAllMonitoringFunctionalAreas() As System.Collections.Generic.List(Of Crossroads.Model.MonitoringFunctionalArea) Implements CommonDataService.ICommonDataService.GetAllMonitoringFunctionalAreas
            Return MyBase.Channel.GetAllMonitoringFunctionalAreas()
        End Function
        
        ''' <summary>
        ''' Takes no arguments and returns a Boolean; any work it does runs entirely on the service.
        ''' </summary>
        Public Function AddNewLocalAgenciesToLocalAgencyMonitoring() As Boolean Implements CommonDataService.ICommonDataService.AddNewLocalAgenciesToLocalAgencyMonitoring
            Return MyBase.Channel.AddNewLocalAgenciesToLocalAgencyMonitoring()
        End Function
        
        Public Function LocalAgencyMonitoringCommunications() As Boolean Implements CommonDataService.ICommonDataService.LocalAgencyMonitoringCommunications
            Return MyBase.Channel.LocalAgencyMonitoringCommunications()
        End Function
        
        Public Function AddOrUpdateLocalAgencyMonitoring(ByVal _LocalAgency As Crossroads.Model.LocalAgencyMonitoring) As Integer Implements CommonDataService.ICommonDataService.AddOrUpdateLocalAgencyMonitoring
            Return MyBase.Channel.AddOrUpdateLocalAgencyMonitoring(_LocalAgency)
        End Function
        
        Public Function AddOrUpdateClinicMonitoring(ByVal _ClinicMonitoring As Crossroads.Model.ClinicMonitoring) As Integer Implements CommonDataService.ICommonDataService.AddOrUpdateClinicMonitoring
            Return MyBase.Channel.AddOrUpdateClinicMonitoring(_ClinicMonitoring)
        End Function
        
        ''' <summary>
        ''' Sends the scanned document record.
        ''' GetClinicMonitoringToScannedDocumentByClinicMonitoringID reads such records back by
        ''' clinic monitoring ID.
        ''' </summary>
        Public Function SaveClinicMonitoringScannedFileInformation(ByVal ScannedDocument As Crossroads.Model.ClinicMonitoringToScannedDocument) As Integer Implements CommonDataService.ICommonDataService.SaveClinicMonitoringScannedFileInformation
            Return MyBase.Channel.SaveClinicMonitoringScannedFileInformation(ScannedDocument)
        End Function
        
        Public Function AddOrUpdateLocalAgencyMonitoringSWOT(ByVal _LocalAgencyMonitoringSWOT As Crossroads.Model.LocalAgencyMonitoringSWOT) As Integer Implements CommonDataService.ICommonDataService.AddOrUpdateLocalAgencyMonitoringSWOT
            Return MyBase.Channel.AddOrUpdateLocalAgencyMonitoringSWOT(_LocalAgencyMonitoringSWOT)
        End Function
        
        Public Function GetClinicMonitoringToScannedDocumentByClinicMonitoringID(ByVal ClinicMonitoringID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ClinicMonitoringToScannedDocument) Implements CommonDataService.ICommonDataService.GetClinicMonitoringToScannedDocumentByClinicMonitoringID
            Return MyBase.Channel.GetClinicMonitoringToScannedDocumentByClinicMonitoringID(ClinicMonitoringID)
        End Function
        
        Public Function AddOrUpdateClinicMonitoringToStaff(ByVal _ClinicMonitoringToStaff As Crossroads.Model.ClinicMonitoringToStaff) As Integer Implements CommonDataService.ICommonDataService.AddOrUpdateClinicMonitoringToStaff
            Return MyBase.Channel.AddOrUpdateClinicMonitoringToStaff(_ClinicMonitoringToStaff)
        End Function
        
        ''' <summary>
        ''' Both Remove operations in this pair take a clinic monitoring ID, not a link ID, and
        ''' return only a Boolean.
        ''' </summary>
        Public Function RemoveClinicMonitoringToStaff(ByVal _ClinicMonitoringID As Integer) As Boolean Implements CommonDataService.ICommonDataService.RemoveClinicMonitoringToStaff
            Return MyBase.Channel.RemoveClinicMonitoringToStaff(_ClinicMonitoringID)
        End Function
        
        Public Function RemoveClinicMonitoringContactToStaff(ByVal _ClinicMonitoringID As Integer) As Boolean Implements CommonDataService.ICommonDataService.RemoveClinicMonitoringContactToStaff
            Return MyBase.Channel.RemoveClinicMonitoringContactToStaff(_ClinicMonitoringID)
        End Function
        
        Public Function AddOrUpdateClinicMonitoringContactToStaff(ByVal _ClinicMonitoringContactToStaff As Crossroads.Model.ClinicMonitoringContactToStaff) As Integer Implements CommonDataService.ICommonDataService.AddOrUpdateClinicMonitoringContactToStaff
            Return MyBase.Channel.AddOrUpdateClinicMonitoringContactToStaff(_ClinicMonitoringContactToStaff)
        End Function
        
        Public Function AddOrUpdateClinicMonitoringToMonitoringFunctionalArea(ByVal _ClinicMonitoringToMonitoringFunctionalArea As Crossroads.Model.ClinicMonitoringToMonitoringFunctionalArea) As Integer Implements CommonDataService.ICommonDataService.AddOrUpdateClinicMonitoringToMonitoringFunctionalArea
            Return MyBase.Channel.AddOrUpdateClinicMonitoringToMonitoringFunctionalArea(_ClinicMonitoringToMonitoringFunctionalArea)
        End Function
        
        Public Function AddOrUpdateClinicMonitoringToMonitoringFunctionalAreaToClinicMonitoringTask(ByVal _ClinicMonitoringToMonitoringFunctionalAreaToClinicMonitoringTask As Crossroads.Model.ClinicMonitoringToMonitoringFunctionalAreaToClinicMonitoringTask) As Integer Implements CommonDataService.ICommonDataService.AddOrUpdateClinicMonitoringToMonitoringFunctionalAreaToClinicMonitoringTask
            Return MyBase.Channel.AddOrUpdateClinicMonitoringToMonitoringFunctionalAreaToClinicMonitoringTask(_ClinicMonitoringToMonitoringFunctionalAreaToClinicMonitoringTask)
        End Function
        
        ''' <summary>
        ''' Single-object lookup by clinic monitoring ID. The two operations below return lists
        ''' instead, filtered by clinic ID and by local agency ID.
        ''' </summary>
        Public Function GetClinicMonitoringByID(ByVal _ClinicMonitoringID As Integer) As Crossroads.Model.ClinicMonitoring Implements CommonDataService.ICommonDataService.GetClinicMonitoringByID
            Return MyBase.Channel.GetClinicMonitoringByID(_ClinicMonitoringID)
        End Function
        
        Public Function GetClinicMonitoringByClinicID(ByVal _ClinicID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ClinicMonitoring) Implements CommonDataService.ICommonDataService.GetClinicMonitoringByClinicID
            Return MyBase.Channel.GetClinicMonitoringByClinicID(_ClinicID)
        End Function
        
        ''' <summary>
        ''' Unlike GetClinicMonitoringByLocalAgencyMonitoringID at the top of the class, takes a
        ''' local agency ID rather than a local agency monitoring ID, though both return the same
        ''' list type.
        ''' </summary>
        Public Function GetClinicMonitoringByLocalAgencyID(ByVal _LocalAgencyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ClinicMonitoring) Implements CommonDataService.ICommonDataService.GetClinicMonitoringByLocalAgencyID
            Return MyBase.Channel.GetClinicMonitoringByLocalAgencyID(_LocalAgencyID)
        End Function
    End Class
End Namespace
