' Calls one operation on each service wrapper, on the factory-made services and on the file, log
' saver and sync clients, in a fixed order, and prints each result. The trace listener and
' AppUser.LoggedInUser are set before any wrapper is created. DisconnectedParameters is switched
' offline only around the two WrapperHelper calls and is then set back online. The file section
' chains its calls: Download and Delete are given the value that Upload returns.
Imports System.ServiceModel
Imports Crossroads.Model
Imports Crossroads.ProxyService

' Plays the clinic application's part: it signs a user in, creates the wrappers (or asks the
' factory for them) and calls one operation of each service through the back end named in
' App.config. Start the stand-in server first.
Namespace Example

Module Program

    Sub Main()
        ' The login wrapper logs to the program's trace output.
        Trace.Listeners.Add(New ConsoleTraceListener())
        ' Set before the first wrapper is built, so every later call runs with this user already
        ' in place.
        AppUser.LoggedInUser = New AppUser With {.ID = 42}

        Dim versioning As New VersioningDataServiceWrapper()
        Console.WriteLine("Versioning GetStateApplicationVersion: {0}", versioning.GetStateApplicationVersion())

        Dim login As New LoginDataServiceWrapper()
        Dim appUserTypeID As Integer = 7
        ' Arguments are evaluated left to right. appUserTypeID is therefore read for {1} only
        ' after GetAppUserTypeByUserName returns, so it shows whatever the call left in it and not
        ' necessarily the starting 7.
        Console.WriteLine("Login GetAppUserTypeByUserName(""nurse.jones""): {0}, AppUserTypeID {1}", login.GetAppUserTypeByUserName("nurse.jones", appUserTypeID), appUserTypeID)

        ' An empty reply carries no object, so these print Nothing as an empty value.
        Console.WriteLine("Security GetUserByUserName(""nurse.jones""): {0}", DataServicesFactory.GetSecurityDataservice().GetUserByUserName("nurse.jones"))
        Console.WriteLine("Common GetCountyByFipsCode(""01001""): {0}", DataServicesFactory.GetCommonDataservice().GetCountyByFipsCode("01001"))

        ' GetOfflineInfo runs first, so the server name and Online flag assigned next stay in
        ' place whatever that call stored.
        DisconnectedParameters.GetOfflineInfo(False)
        DisconnectedParameters.OfflineServerName = "clinic-hub"
        DisconnectedParameters.Online = False
        Console.WriteLine("Offline help URI: {0}", WrapperHelper.GetOfflineHelpServerURI("Index.htm"))
        Console.WriteLine("Offline endpoint address of the security service: {0}", WrapperHelper.GetOfflineEndPointAddress("http://localhost:8731/Crossroads/SecurityDataService.svc", "Security", False))
        ' Restored before the remaining calls, so only the two WrapperHelper calls above see
        ' Online as False.
        DisconnectedParameters.Online = True

        Console.WriteLine("Appointment GetVendorTrainingTypeforTIPReport(""V-123"", 2026): {0}", New AppointmentDataServiceWrapper().GetVendorTrainingTypeforTIPReport("V-123", 2026))
        Console.WriteLine("Care plan GetNutritionEducationContact(31): {0}", New CarePlanDataServiceWrapper().GetNutritionEducationContact(31))
        Console.WriteLine("Certification GetCertificationByID(1001): {0}", New CertificationDataServiceWrapper().GetCertificationByID(1001))
        Console.WriteLine("Data sync GetCheckOutInfo(12): {0}", New DataSyncDataServiceWrapper().GetCheckOutInfo(12))
        Console.WriteLine("Document generation GenerateTextFromWord(""Letter""): {0}", New DocumentGenerationDataServiceWrapper().GenerateTextFromWord("Letter", New Dictionary(Of String, String) From {{"Name", "Jones"}}))
        Console.WriteLine("Family GetFamilyWICID(555): {0}", New FamilyDataServiceWrapper().GetFamilyWICID(555))
        Console.WriteLine("Finance GetTransactionsByID(3): {0}", New FinanceDataServiceWrapper().GetTransactionsByID(3))
        Console.WriteLine("Food GetUPCByCode(""0123456789012""): {0}", New FoodDataServiceWrapper().GetUPCByCode("0123456789012"))
        Console.WriteLine("Inventory GetProductTypes(4): {0}", New InventoryDataServiceWrapper().GetProductTypes(4))
        Console.WriteLine("Redemption GetFoodInstrumentOverrideByID(9): {0}", New RedemptionDataServiceWrapper().GetFoodInstrumentOverrideByID(9))
        Console.WriteLine("Vendor GetCurrentVendorPhysicalAddress(19): {0}", New VendorDataServiceWrapper().GetCurrentVendorPhysicalAddress(19))

        ' Upload returns the value that Download and Delete take, so these three calls must stay
        ' in this order.
        Dim files As New CrossroadsFileService.CrossroadsFileServiceClient()
        Dim sent As Byte() = Text.Encoding.UTF8.GetBytes("Clinic visit notes")
        Dim stored = files.Upload(New CrossroadsFileService.FileStreamInfo(".txt", "Notes", New IO.MemoryStream(sent)))
        Dim downloaded = files.Download(stored)
        ' SequenceEqual compares byte by byte, so True means the download returned exactly the
        ' UTF-8 bytes that were sent. BitConverter.ToString shows both arrays as hyphen-separated
        ' hex pairs.
        Console.WriteLine("File service: uploaded {0}, downloaded {1} ({2}), equal: {3}", BitConverter.ToString(sent), BitConverter.ToString(downloaded.Data), downloaded.FileExtension, sent.SequenceEqual(downloaded.Data))
        Console.WriteLine("File service Delete: {0}", files.Delete(stored).Success)

        Dim log As New Crossroads.Logging.LogMessage()
        ' A VB statement cannot begin with New, so Call is needed to invoke Save on a client that
        ' is created and used only here.
        Call New LogSaverService.LogSaverClient().Save(log.WithMethodEntryText("Example", "Main"))
        Console.WriteLine("Log saver: saved a {0}", log.GetType().Name)

        ' The name passed to ChannelFactory must match an endpoint configuration name in
        ' App.config. CreateChannel returns a proxy that implements ISyncService directly, with no
        ' client class in between.
        Dim sync As SyncService.ISyncService = New ChannelFactory(Of SyncService.ISyncService)("WSHttpBinding_ISyncService").CreateChannel()
        Console.WriteLine("Sync DownloadFile(""clinic-12.sdf""): {0}", sync.DownloadFile("clinic-12.sdf"))
    End Sub

End Module

End Namespace
