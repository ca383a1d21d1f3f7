' Declares the operations the application can call for shared data: counties and ZIP codes, the
' state agency, local agency and clinic hierarchy, configuration, tasks and alerts, comments,
' clinic monitoring, reports, messaging and file access. Callers that depend on this interface
' rather than on a concrete class can be given another implementation or a test double without
' changing them. Several members report results through ByRef parameters as well as return values.
' Several pairs map IDs and codes in opposite directions. No ordering between calls is part of the
' contract.
Namespace Crossroads.Model

''' <summary>
''' What the application calls on the CommonDataService; CommonDataServiceWrapper implements it over the
''' generated WCF client.
''' </summary>
Public Interface ICommonDataService
    ''' <summary>
    ''' The two delete members share one shape: a relative path in, a Boolean out, and an
    ''' errorMessage passed ByRef so the implementation can write a message into the caller's own
    ''' variable. The Internal and Upload file members further down keep matching parameter lists,
    ''' so a caller can switch between the two by name alone.
    ''' </summary>
    Function DeleteFileInternal(ByVal relativeFilePath As String, ByRef errorMessage As String) As Boolean
    Function DeleteFileUpload(ByVal relativeFilePath As String, ByRef errorMessage As String) As Boolean
    ''' <summary>
    ''' The directory comes back as a plain String, and the signature does not say whether it ends
    ''' with a separator. Callers that build paths from it are better served by Path.Combine than by
    ''' concatenation.
    ''' </summary>
    Function GetUploadedDirectory() As String
    ''' <summary>
    ''' GetCheckOutInfo takes one clinic ID. GetAllCheckoutedClinicIDs below returns its IDs packed
    ''' into a single String rather than a list, so callers must split that text in whatever format
    ''' the implementation writes.
    ''' </summary>
    Function GetCheckOutInfo(ClinicID As Integer) As Model.DataSyncCheckOutInfo
    Function GetServerName() As String
    Function GetServerID() As Integer
    Function GetDatabaseName() As String
    Function AddOrUpdateBatchGroup(batchGroup As Model.Lookup.BatchGroup) As Integer
    ''' <summary>
    ''' The result is an enum, which is a value type. The signature has no Nothing to signal an
    ''' unknown machine name, so any such case has to come back as some value of ClientTypeEnum.
    ''' </summary>
    Function GetClientType(ByVal machineName As String) As Model.ClientTypeEnum
    Function GetAllCheckoutedClinicIDs() As String
    Function GetBatchGroup(batchGroupId As Integer) As Model.Lookup.BatchGroup
    Function IsDisconnectedHub() As Boolean
    Sub BadServiceCall()
    Function GetApplicationVersion() As String
    ''' <summary>
    ''' Both lookups return raw Byte() rather than typed objects, and the caller turns the bytes
    ''' back into data. The second form identifies the data by a type name plus an entity set name
    ''' instead of a single name.
    ''' </summary>
    Function GetConfigurationLookup(Name As String) As Byte()
    Function GetConfigurationLookup2(TypeName As String, EntitySetName As String) As Byte()
    Function GetAllCounties() As System.Collections.Generic.IList(Of Model.County)
    ''' <summary>
    ''' Only counties whose state is in the given ID list are requested. GetAllCounties above takes
    ''' no filter.
    ''' </summary>
    Function GetAllCountiesFilterByStateID(IDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.IList(Of Model.County)
    Function GetCountyByFipsCode(fipsCode As String) As Model.County
    ''' <summary>
    ''' This member and the next map the same pair in opposite directions, Integer to String and
    ''' String to Integer. The results are Dictionaries keyed by the input values, so a repeated
    ''' input appears at most once. For example, county IDs {5, 5, 7} can give at most two entries.
    ''' </summary>
    Function GetFipsCodesByCountyIDs(countyIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.Dictionary(Of Integer, String)
    Function GetCountyIDsByFipsCodes(fipsCodes As System.Collections.Generic.List(Of String)) As System.Collections.Generic.Dictionary(Of String, Integer)
    Function GetZipCodeData(Zip As String) As Model.ZipCode
    Function GetAllZipcodes() As System.Collections.Generic.IList(Of Model.ZipCode)
    ''' <summary>
    ''' This member and the next give the same two-way ID and code mapping for ZIP codes, with the
    ''' same one-entry-per-key limit on repeated inputs.
    ''' </summary>
    Function GetZipCodesByID(zipCodeIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.Dictionary(Of Integer, String)
    Function GetIDsByZipCodes(zipCodes As System.Collections.Generic.List(Of String)) As System.Collections.Generic.Dictionary(Of String, Integer)
    Function GetAllZipCodesByStateIDs(StateIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.IList(Of Model.ZipCode)
    ''' <summary>
    ''' GetZipCodeByCode has the same signature as GetZipCodeData above: a ZIP string in, one
    ''' ZipCode out. Nothing in the interface tells the two apart.
    ''' </summary>
    Function GetZipCodeByCode(ZIPCode As String) As Model.ZipCode
    Function GetZipcodesByCity(City As String) As System.Collections.Generic.IList(Of Model.ZipCode)
    Function GetZipcodesByCounty(CountyID As Integer) As System.Collections.Generic.IList(Of Model.ZipCode)
    ''' <summary>
    ''' This member returns a concrete List, while the other ZIP lookups return IList. The
    ''' LatestUpdate member after it returns a non-nullable Date, so "no update" can only be
    ''' expressed as some Date value, such as the type's default.
    ''' </summary>
    Function GetStateZipcodes(StateID As Integer) As System.Collections.Generic.List(Of Model.ZipCode)
    Function GetStateZipcodesLatestUpdate(StateID As Integer) As Date
    ''' <summary>
    ''' WriteAudit is a Sub, so the caller gets no confirmation from the signature; a failure can
    ''' only surface as an exception. The second argument carries the IDs found as possible matches
    ''' for the new individual.
    ''' </summary>
    Sub WriteAudit(NewIndividualID As Integer, PossibleMatchedIndividualIDs As System.Collections.Generic.List(Of Integer))
    Function GetClinicConfiguration(ClinicID As Integer) As Model.ClinicConfiguration
    ''' <summary>
    ''' This returns only a Date, so a caller can compare it with a value it stored earlier before
    ''' deciding whether to call GetClinicConfiguration again. GetConfigurationLatestUpdate and
    ''' GetAllCountiesLatestUpdate offer the same check for their data.
    ''' </summary>
    Function GetClinicConfigurationTimeStamp(ClinicID As Integer) As Date
    Function GetAllAutomatedProcessingTasks() As System.Collections.Generic.IList(Of Model.AutomatedProcessingTask)
    ''' <summary>
    ''' Both read members return the contents and the error text through two ByRef Strings and use
    ''' the Boolean as the direct result. The Upload variant names its path parameter filePath
    ''' rather than relativeFilePath.
    ''' </summary>
    Function ReadAllTextInternal(relativeFilePath As String, ByRef fileContents As String, ByRef errorMessage As String) As Boolean
    Function ReadAllTextUpload(filePath As String, ByRef fileContents As String, ByRef errorMessage As String) As Boolean
    ''' <summary>
    ''' fileName is ByRef here, unlike in the read members, so the implementation may assign a
    ''' different name back to the caller's variable. Read the variable after the call rather than
    ''' assuming it is unchanged.
    ''' </summary>
    Function WriteAllTextInternal(ByRef fileName As String, fileContents As String, ByRef errorMessage As String) As Boolean
    Function WriteAllTextUpload(ByRef fileName As String, fileContents As String, ByRef errorMessage As String) As Boolean
    ''' <summary>
    ''' The execution date is supplied by the caller rather than read on the other side.
    ''' GetServerTime below is a separate call that returns a Date from the implementation.
    ''' </summary>
    Sub UpdateAutomatedProcessingTaskLastExecutionDate(AutomatedProcessingTaskType As Model.AutomatedProcessingType, ExecutedDate As Date)
    Function GetConfiguration() As Model.Configuration
    Function GetConfigurationLatestUpdate() As Date
    Function GetServerTime() As Date
    Function GetFoodListForConfiguration(FoodTypeID As Integer) As System.Collections.Generic.List(Of Model.Food)
    ''' <summary>
    ''' This takes the same FoodTypeID as GetFoodListForConfiguration plus an AsOfDate, so the two
    ''' can return different lists for one food type.
    ''' </summary>
    Function GetFoodListForMerging(FoodTypeID As Integer, AsOfDate As Date) As System.Collections.Generic.List(Of Model.Food)
    Function GetPrintLabelTypes() As System.Collections.Generic.List(Of Model.Lookup.PrintLabelType)
    Function GetSurveyDistribtuionSystems() As System.Collections.Generic.List(Of Model.Lookup.SurveyDistributionSystem)
    Function GetHL7LookupList() As System.Collections.Generic.IList(Of Model.HL7Lookup)
    Function GetFamilyDataByPhalconMessageControlID(MessageControlID As String) As Model.PhalconFamilyData
    Function GetAllCountiesLatestUpdate() As Date
    ''' <summary>
    ''' Encrypt and Decrypt have opposite shapes, String to Byte() and Byte() to String. Encrypted
    ''' values travel as bytes, not as text.
    ''' </summary>
    Function Encrypt(UnencryptedValue As String) As Byte()
    Function Decrypt(EncryptedValue() As Byte) As String
    ''' <summary>
    ''' The bytes arrive as List(Of Byte) and a String comes back. Unlike the WriteAllText members,
    ''' there is no ByRef errorMessage.
    ''' </summary>
    Function WriteFile(listOfBytes As System.Collections.Generic.List(Of Byte), filename As String) As String
    Function GetLocalAgencies() As System.Collections.Generic.List(Of Model.LocalAgency)
    Function GetLocalAgencyByID(LocalAgencyID As Integer) As Model.LocalAgency
    Function GetStateAgencyByID(StateAgencyID As Integer) As Model.StateAgency
    Function GetClinicsForAgency(AgencyID As Integer) As System.Collections.Generic.List(Of Model.Clinic)
    Function GetAgenciesForState(StateID As Integer) As System.Collections.Generic.IList(Of Model.LocalAgency)
    Function GetStateAgencies() As System.Collections.Generic.IList(Of Model.StateAgency)
    Function GetAllClinics() As System.Collections.Generic.IList(Of Model.Clinic)
    Function GetClinicByID(ClinicID As Integer) As Model.Clinic
    ''' <summary>
    ''' The three lists travel in one Tuple and are read by position: Item1 holds state agencies,
    ''' Item2 local agencies and Item3 clinics. Reordering the type arguments would silently change
    ''' what each Item returns to existing callers.
    ''' </summary>
    Function GetAllStateAgencyLocalAgencyClinicNamesAndAlternateIds() As Tuple(Of System.Collections.Generic.List(Of Model.StateAgency), System.Collections.Generic.List(Of Model.LocalAgency), System.Collections.Generic.List(Of Model.Clinic))
    Function GetAllReferenceTables() As System.Collections.Generic.IList(Of Model.Lookup.ReferenceTable)
    ''' <summary>
    ''' The where clause travels as a String alongside the table name. GetReferenceTableData returns
    ''' a DataSet, which can hold several DataTables, to match its extra foreignTableNames argument.
    ''' </summary>
    Function GetAllRecordsForReferenceTable(tableName As String, whereClause As String) As System.Data.DataTable
    Function GetReferenceTableData(tableName As String, whereClause As String, foreignTableNames As System.Collections.Generic.List(Of String)) As System.Data.DataSet
    Function GetTableSchemaInformation(TableName As String) As System.Data.DataTable
    ''' <summary>
    ''' This takes the same DataTable type that GetAllRecordsForReferenceTable returns, so an edited
    ''' table can be handed straight back. Being a Sub, it reports nothing to the caller.
    ''' </summary>
    Sub PersistReferenceTableData(dt As System.Data.DataTable)
    Function GetCountyByZipCode(zip As String) As Model.County
    ''' <summary>
    ''' System configuration goes in and comes out as a single String. Parsing it is left to the
    ''' caller.
    ''' </summary>
    Sub SaveSystemConfiguration(SystemConfiguration As String)
    Function GetSystemConfiguration() As String
    Function IsForcePaymentsMultipleChecks() As Boolean
    ''' <summary>
    ''' The save and update members for family and vendor alerts return an entity of the same type.
    ''' Callers take the saved state from that return value rather than relying on the argument they
    ''' passed.
    ''' </summary>
    Function SaveAlertFamily(alertFamily As Model.AlertFamily) As Model.AlertFamily
    Function GetAlertsforFamily(familyId As Integer, status As Model.AlertStatus) As System.Collections.Generic.List(Of Model.AlertFamily)
    Function UpdateAlertFamily(alertFamily As Model.AlertFamily) As Model.AlertFamily
    Function SaveAlertVendor(alertVendor As Model.AlertVendor) As Model.AlertVendor
    Function GetAlertsforVendor(VendorId As Integer, status As Model.AlertStatus) As System.Collections.Generic.List(Of Model.AlertVendor)
    Function UpdateAlertVendor(alertVendor As Model.AlertVendor) As Model.AlertVendor
    Sub VendorBatch_UpdateReminderAlertTasks()
    Function AddOrUpdateReminderAlertTask(ReminderTask As Model.ReminderAlertTask) As Integer
    ''' <summary>
    ''' Both task lists are selected by UserID alone. GetTasksVisibleToUserByIDAndPriorityLevels
    ''' below also takes a local agency ID and returns three unnamed Integers that callers read by
    ''' Item position.
    ''' </summary>
    Function GetAllWICTasks(UserID As Integer) As System.Collections.Generic.List(Of Model.WICTask)
    Function GetTasksVisibleToUserByID(UserID As Integer) As System.Collections.Generic.List(Of Model.WICTask)
    Function GetTasksVisibleToUserByIDAndPriorityLevels(UserID As Integer, SelectedLocalAgencyID As Integer) As Tuple(Of Integer, Integer, Integer)
    ''' <summary>
    ''' The count member and the list members below take the same AppRoles list, which narrows which
    ''' tasks come back. The count arrives as a single Integer, and the matching tasks need a
    ''' separate call to GetWICTasksByPriority.
    ''' </summary>
    Function GetWICTasksByPriorityCount(PriorityLevelID As Integer, AppRoles As System.Collections.Generic.IList(Of Model.AppRoleAppPermissionAccessLevel)) As Integer
    Function GetWICTasksByPriority(PriorityLevelID As Integer, AppRoles As System.Collections.Generic.IList(Of Model.AppRoleAppPermissionAccessLevel)) As System.Collections.Generic.List(Of Model.WICTask)
    Function GetWICTasksByTaskType(TaskTypeID As Integer, AppRoles As System.Collections.Generic.IList(Of Model.AppRoleAppPermissionAccessLevel)) As System.Collections.Generic.List(Of Model.WICTask)
    Function GetWICTasksByStatus(StatusID As Integer, AppRoles As System.Collections.Generic.IList(Of Model.AppRoleAppPermissionAccessLevel)) As System.Collections.Generic.List(Of Model.WICTask)
    Function GetReminderTask(_VendorTask As Model.ReminderAlertTaskCriteria) As Model.ReminderAlertTask
    ''' <summary>
    ''' CreateNewVendorTask returns the created WICTask. UpdateVendorTask takes a whole list and, as
    ''' a Sub, returns nothing.
    ''' </summary>
    Function CreateNewVendorTask(WICTask As Model.WICTask) As Model.WICTask
    Sub UpdateVendorTask(VendorTasks As System.Collections.Generic.List(Of Model.WICTask))
    Function GetTaskType(TaskTypeID As Integer) As Model.WICTaskType
    Function GetAllTaskType() As System.Collections.Generic.List(Of Model.WICTaskType)
    Sub ClearTask(Task As Model.WICTask)
    ''' <summary>
    ''' The general and vendor AddOrUpdate members have identical signatures. Which one a caller
    ''' picks is the only thing that separates them.
    ''' </summary>
    Function AddOrUpdateWICTask(Task As Model.WICTask) As Model.WICTask
    Function AddOrUpdateVendorWICTask(Task As Model.WICTask) As Model.WICTask
    Function GetFtpConfig(FtpConfigTypeID As Integer) As Model.FtpConfig
    ''' <summary>
    ''' GetFtpConfig is keyed by a type ID, and InsertOrUpdateFtpConfig returns an Integer rather
    ''' than the saved object.
    ''' </summary>
    Function InsertOrUpdateFtpConfig(ftpConfig As Model.FtpConfig) As Integer
    Function GetComments(commentThreadID As Integer) As System.Collections.Generic.List(Of Model.Comment)
    Function GetCommentsByCommentThreadIdList(commentThreadIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Model.Comment)
    ''' <summary>
    ''' AddComment returns an Integer and also hands back commentTrackingID through a ByRef String,
    ''' so the caller gets two values from one call.
    ''' </summary>
    Function AddComment(commentThreadID As Integer, newComment As Model.Comment, ByRef commentTrackingID As String) As Integer
    ''' <summary>
    ''' The ID lists are ByRef, so the implementation can replace the caller's list objects entirely
    ''' rather than only fill them. Callers should read the variables after the call, not keep
    ''' earlier references to the lists.
    ''' </summary>
    Function AddOrUpdateComments(commentThreadID As Integer, comments As System.Collections.Generic.List(Of Model.Comment), ByRef commentIDs As System.Collections.Generic.List(Of Integer), ByRef commentTrackingIDs As System.Collections.Generic.List(Of String)) As Boolean
    Function AddOrUpdateCommentThread(commentThread As Model.CommentThread) As Integer
    ''' <summary>
    ''' The result groups comment threads in a Dictionary keyed by ParticipantCommentType, the same
    ''' enum as the CommentType argument. There is one list of threads per key.
    ''' </summary>
    Function GetParticipantComments(FamilyID As Integer, IndividualID As Integer, IsFosterChild As Boolean, IsIndividualChild As Boolean, CommentType As Model.ParticipantCommentType) As System.Collections.Generic.Dictionary(Of Model.ParticipantCommentType, System.Collections.Generic.List(Of Model.CommentThread))
    ''' <summary>
    ''' AddMaximumQuantityPerFI builds from a bare Decimal and returns the object.
    ''' SaveOrUpdateMaximumQuantityPerFI takes the object and returns only an Integer.
    ''' </summary>
    Function AddMaximumQuantityPerFI(maximumQuantity As Decimal) As Model.Lookup.MaximumQuantityPerFI
    Function SaveOrUpdateMaximumQuantityPerFI(MaximumQuantityPerFI As Model.Lookup.MaximumQuantityPerFI) As Integer
    ''' <summary>
    ''' Despite the Get prefix, this returns just a Boolean for the file name and batch process
    ''' pair, not a log record.
    ''' </summary>
    Function GetBatchProcessLogByBatchFileName(BatchFileName As String, BatchProcessID As Model.Lookup.BatchProcessEnum) As Boolean
    ''' <summary>
    ''' The news queries take three scope IDs: state, local agency and clinic. What each ID filters
    ''' is decided by the implementation.
    ''' </summary>
    Function GetAllNews(stateId As Integer, localAgencyId As Integer, clinicId As Integer) As List(Of Model.News)
    Function GetNewsbyId(newsId As Integer) As Model.News
    Function GetDashboardNewsList(stateId As Integer, localAgencyId As Integer, clinicId As Integer) As List(Of Model.News)
    Function SaveorUpdateNews(news As Model.News) As Model.News
    Function DeleteNewsbyId(newsId As Integer) As Boolean
    Function GetAllUnExpiredNews(stateId As Integer, localAgencyId As Integer, clinicId As Integer) As System.Collections.Generic.List(Of Model.News)
    Function GetAllMonitoringFunctionalAreas() As System.Collections.Generic.List(Of Model.MonitoringFunctionalArea)
    ''' <summary>
    ''' These two take no arguments and return only a Boolean. Everything they act on comes from the
    ''' implementation's side.
    ''' </summary>
    Function AddNewLocalAgenciesToLocalAgencyMonitoring() As Boolean
    Function LocalAgencyMonitoringCommunications() As Boolean
    Function AddOrUpdateLocalAgencyMonitoring(_LocalAgency As Model.LocalAgencyMonitoring) As Integer
    Function AddOrUpdateClinicMonitoring(_ClinicMonitoring As Model.ClinicMonitoring) As Integer
    Function SaveClinicMonitoringScannedFileInformation(ScannedDocument As Model.ClinicMonitoringToScannedDocument) As Integer
    Function AddOrUpdateLocalAgencyMonitoringSWOT(_LocalAgencyMonitoringSWOT As Model.LocalAgencyMonitoringSWOT) As Integer
    Function GetClinicMonitoringToScannedDocumentByClinicMonitoringID(ClinicMonitoringID As Integer) As System.Collections.Generic.List(Of Model.ClinicMonitoringToScannedDocument)
    Function AddOrUpdateClinicMonitoringToStaff(_ClinicMonitoringToStaff As Model.ClinicMonitoringToStaff) As Integer
    ''' <summary>
    ''' The two Remove members take a ClinicMonitoringID and clear its staff and contact-staff links
    ''' as a whole. The matching AddOrUpdate members below work on one link object at a time.
    ''' </summary>
    Function RemoveClinicMonitoringToStaff(_ClinicMonitoringID As Integer) As Boolean
    Function RemoveClinicMonitoringContactToStaff(_ClinicMonitoringID As Integer) As Boolean
    Function AddOrUpdateClinicMonitoringContactToStaff(_ClinicMonitoringContactToStaff As Model.ClinicMonitoringContactToStaff) As Integer
    Function AddOrUpdateClinicMonitoringToMonitoringFunctionalArea(_ClinicMonitoringToMonitoringFunctionalArea As Model.ClinicMonitoringToMonitoringFunctionalArea) As Integer
    Function AddOrUpdateClinicMonitoringToMonitoringFunctionalAreaToClinicMonitoringTask(_ClinicMonitoringToMonitoringFunctionalAreaToClinicMonitoringTask As Model.ClinicMonitoringToMonitoringFunctionalAreaToClinicMonitoringTask) As Integer
    Function GetClinicMonitoringByID(_ClinicMonitoringID As Integer) As Model.ClinicMonitoring
    Function GetClinicMonitoringByClinicID(_ClinicID As Integer) As System.Collections.Generic.List(Of Model.ClinicMonitoring)
    Function GetClinicMonitoringByLocalAgencyID(_LocalAgencyID As Integer) As System.Collections.Generic.List(Of Model.ClinicMonitoring)
    Function GetClinicMonitoringByLocalAgencyMonitoringID(_LocalAgencyMonitoringID As Integer) As System.Collections.Generic.List(Of Model.ClinicMonitoring)
    Function GetClinicMonitoringToMonitoringFunctionalAreaToClinicMonitoringTasksByClinicMonitoringToMonitoringFunctionalAreaID(_MonitoringFunctionalAreaID As Integer) As System.Collections.Generic.List(Of Model.ClinicMonitoringToMonitoringFunctionalAreaToClinicMonitoringTask)
    Function GetClinicMonitoringToMonitoringFunctionalAreaByFunctionalAreaID(_MonitoringFunctionalAreaID As Integer) As Model.ClinicMonitoringToMonitoringFunctionalArea
    Function GetAllMonitoringFunctionalAreasByClinicMonitoringID(_ClinicMonitoringID As Integer) As System.Collections.Generic.List(Of Model.ClinicMonitoringToMonitoringFunctionalArea)
    Function GetClinicMonitoringToMonitoringFunctionalAreaByFunctionalAreaIDAndCLinicMonitoringID(_MonitoringFunctionalAreaID As Integer, _ClinicMonitoringID As Integer) As Model.ClinicMonitoringToMonitoringFunctionalArea
    Function GetAllClinicMonitoringTasksByClinicMonitoringToMonitoringFunctionalAreaID(_ClinicMonitoringToMonitoringFunctionalAreaID As Integer) As System.Collections.Generic.List(Of Model.ClinicMonitoringToMonitoringFunctionalAreaToClinicMonitoringTask)
    Function GetAllClinicMonitoringTasksByMonitoringFunctionalAreaID(_MonitoringFunctionalAreaID As Integer) As System.Collections.Generic.List(Of Model.ClinicMonitoringTask)
    Function GetAllClinicMonitoringTaskFollowUpsForClinicMonitoringTask(ClinicMonitoringToMonitoringFunctionalAreaID As Integer, ClinicMonitoringTaskID As Integer) As System.Collections.Generic.List(Of Model.ClinicMonitoringToMonitoringFunctionalAreaToClinicMonitoringTask)
    Function GetClinicTaskListByFunctionalArea(_FunctionalAreaID As Integer) As System.Collections.Generic.List(Of Model.ClinicMonitoringTask)
    Function GetAllLocalAgenciesMonitoring() As System.Collections.Generic.List(Of Model.LocalAgencyMonitoring)
    Function GetLocalAgencySWOTByLocalAgencyMonitoringID(_LocalAgencyMonitoringID As Integer) As Model.LocalAgencyMonitoringSWOT
    Function GetAllClinicMonitoringTasks() As System.Collections.Generic.List(Of Model.ClinicMonitoringTask)
    Function GetLocalAgencyMonitoringByFFY(_FFY As Integer) As System.Collections.Generic.List(Of Model.LocalAgencyMonitoring)
    Function GetClinicMonitoringToStaff(_ClinicMonitoringID As Integer) As System.Collections.Generic.List(Of Model.ClinicMonitoringToStaff)
    Function GetClinicMonitoringToMonitoringFunctionalAreaByClinicMonitoringID(_ClinicMonitoringID As Integer) As System.Collections.Generic.List(Of Model.ClinicMonitoringToMonitoringFunctionalArea)
    Function GetClinicMonitoringContactToStaff(_ClinicMonitoringID As Integer) As System.Collections.Generic.List(Of Model.ClinicMonitoringContactToStaff)
    Function GetAllClinicMonitoring() As System.Collections.Generic.List(Of Model.ClinicMonitoring)
    Function GetClinicMonitoringToMonitoringFunctionalAreaToClinicMonitoringTasksByID(_SelectedFunctionalAreaMonitoringTaskListID As Integer) As Model.ClinicMonitoringToMonitoringFunctionalAreaToClinicMonitoringTask
    ''' <summary>
    ''' A functional area and its list of clinic monitoring tasks are saved in one call, and only an
    ''' Integer comes back.
    ''' </summary>
    Function AddOrUpdateMonitoringFunctionalArea(_FunctionalArea As Model.MonitoringFunctionalArea, _ClinicMonitoringTasks As System.Collections.Generic.List(Of Model.ClinicMonitoringTask)) As Integer
    Function ChangeScheduledMonitoringFunctionalArea(_PreviousFunctionalAreaID As Integer, _NewFunctionalAreaID As Integer) As Boolean
    Function ChangeScheduledClinicMonitoringTasks(_TaskIDs As System.Collections.Generic.List(Of Integer)) As Boolean
    Function RemoveMonitoringFunctionalArea(_FunctionalAreaID As Integer) As Boolean
    Function RemoveClinicTaskList(_ClinicTaskListID As Integer) As Boolean
    Function RemoveClinicMonitoringFunctionalAreaTasks(ClinicMonitoringTaskList As System.Collections.Generic.List(Of Model.ClinicMonitoringToMonitoringFunctionalAreaToClinicMonitoringTask)) As Boolean
    Function RemoveClinicMonitoringSchedule(_ClinicMonitoringID As Integer) As Boolean
    ''' <summary>
    ''' The Tuple's second item is Nullable(Of Integer), so it can be Nothing while the first item
    ''' is still a plain Integer count. Check HasValue before reading it.
    ''' </summary>
    Function GetCountOfOpenFollowupTasksForMonitoringTask(ClinicMonitoringToMonitoringFunctionalAreaID As Integer, ClinicMonitoringTaskID As Integer) As System.Tuple(Of Integer, System.Nullable(Of Integer))
    Function GetCountOfOpenTasksForClinicMonitoring(ClinicMonitoringID As Integer) As Integer
    ''' <summary>
    ''' Both latest-completed members return Nullable(Of Date), so "no completion yet" comes back as
    ''' Nothing rather than as a sentinel date.
    ''' </summary>
    Function GetLatestFollowupCompletedDateForClinicMonitoringTask(ClinicMonitoringToMonitoringFunctionalAreaID As Integer, ClinicMonitoringTaskID As Integer) As System.Nullable(Of Date)
    Function GetLatestCompletedDateForClinicMonitoring(ClinicMonitoringID As Integer) As System.Nullable(Of Date)
    Function GetAutomatedTaskBySystemprocessID(ID As Integer) As Model.AutomatedProcessingTask
    Function SaveAutomatedProcessingSchedule(obj As Model.AutomatedProcessingTask) As Integer
    Function GetAutomatedTaskByBatchGroupID(BatchGroupID As Integer) As Model.AutomatedProcessingTask
    ''' <summary>
    ''' The search is bounded by two dates and a String SearchID. GetResearchLog then fetches a
    ''' single Log by an Integer ID.
    ''' </summary>
    Function LogResearchSearch(CreatedFromDate As Date, CreatedToDate As Date, SearchID As String) As System.Collections.Generic.List(Of Model.LogSearchResult)
    Function GetResearchLog(ID As Integer) As Model.Log
    Function SavePhalconMessage(phalconMessage As Model.PhalconMessage) As Boolean
    Function GetPhalconMessage(ID As Integer) As Model.PhalconMessage
    Function GetPhalconMessages(ControlID As String) As System.Collections.Generic.List(Of Model.PhalconMessage)
    Function CallSavePhalconData(messageText As String) As String
    ''' <summary>
    ''' Two Dictionary(Of String, String) arguments carry the per-individual associations next to
    ''' the individual list. Both are keyed by Strings, not by the Integer IDs used elsewhere.
    ''' </summary>
    Function SendIndividualDataToPhalcon(userName As String, Individuals As System.Collections.Generic.List(Of Model.Individual), ClinicID As Integer, IndividualPhalconIDAssociation As System.Collections.Generic.Dictionary(Of String, String), IndividualChrNumberAssociation As System.Collections.Generic.Dictionary(Of String, String)) As Boolean
    ''' <summary>
    ''' The queue entry and the template go in, and a single merged String comes out.
    ''' </summary>
    Function OperationsCommunicationMailMerge(CommunicationQueue As Model.CommunicationQueue, CommunicationTemplate As Model.CommunicationTemplate) As String
    ''' <summary>
    ''' A whole list of reports is saved in one call, with one Boolean for the outcome.
    ''' </summary>
    Function AddOrUpdateReports(_Reports As System.Collections.Generic.List(Of Model.Reports)) As Boolean
    Function GetAllReports() As System.Collections.Generic.List(Of Model.Reports)
    Function GetAllServerReports() As System.Collections.Generic.List(Of Model.Reports)
    Function GetAllReportTypes() As System.Collections.Generic.List(Of Model.ReportType)
    Function GetReportByReportID(_ReportID As Integer) As Model.Reports
    Function GetLocalizedText(DefaultText As String, LanguageID As Integer) As String
    Function SaveImmunizationMessage(immunizationMessage As Model.ImmunizationMessage) As Boolean
    Function GetImmunizationMessage(ID As Integer) As Model.ImmunizationMessage
    Function GetImmunizationMessages(IndividualID As Integer) As System.Collections.Generic.List(Of Model.ImmunizationMessage)
    Function GetLocalAgencybyFinanceBillingCode(financeBillingCode As String) As Model.LocalAgency
    ''' <summary>
    ''' Mail is passed as the Framework.Network SerializeableMailMessage type rather than a
    ''' System.Net.Mail.MailMessage.
    ''' </summary>
    Function SendMail(serializeableMailMessage As Framework.Network.SerializeableMailMessage) As Boolean
    ''' <summary>
    ''' Callers that omit pTimeOut get 1500. In VB an optional default is compiled into each call
    ''' site, so changing it here reaches callers only when they are recompiled.
    ''' </summary>
    Function IsServerAvailable(pServerName As String, pServerPort As Integer, Optional pTimeOut As Integer = 1500) As Boolean
    Function GetReportByRDD(pRDD As String) As Model.Reports
    Function GetReportByReportName(ReportName As String) As Model.Reports
    ''' <summary>
    ''' Both TipReport lookups take an IsActiveOnly flag together with an ID list. The flag and the
    ''' list are applied by the implementation.
    ''' </summary>
    Function GetTipReportColumns(IsActiveOnly As Boolean, TipReportColumnIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Model.Lookup.TipReportColumn)
    Function GetTipReportColumnCalculations(IsActiveOnly As Boolean, TipReportColumnCalculationIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Model.Lookup.TipReportColumnCalculation)
End Interface

End Namespace
