Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Class LangResources

        Private Shared resourceMan As Global.System.Resources.ResourceManager

        Private Shared resourceCulture As Global.System.Globalization.CultureInfo

        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
        Friend Sub New()
            MyBase.New
        End Sub

        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Localize.LangResources", GetType(LangResources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property

        Public Shared ReadOnly Property _Default() As String
            Get
                Return ResourceManager.GetString("_Default", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property _Interface() As String
            Get
                Return ResourceManager.GetString("_Interface", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property _Is() As String
            Get
                Return ResourceManager.GetString("_Is", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property _IsNot() As String
            Get
                Return ResourceManager.GetString("_IsNot", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property _Option() As String
            Get
                Return ResourceManager.GetString("_Option", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property _Select() As String
            Get
                Return ResourceManager.GetString("_Select", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ActiveGroup() As String
            Get
                Return ResourceManager.GetString("ActiveGroup", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ActiveSystem() As String
            Get
                Return ResourceManager.GetString("ActiveSystem", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Add() As String
            Get
                Return ResourceManager.GetString("Add", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property All() As String
            Get
                Return ResourceManager.GetString("All", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property AlternativeLanguage() As String
            Get
                Return ResourceManager.GetString("AlternativeLanguage", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property AlternativeRegion() As String
            Get
                Return ResourceManager.GetString("AlternativeRegion", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Application() As String
            Get
                Return ResourceManager.GetString("Application", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property AreYouSure() As String
            Get
                Return ResourceManager.GetString("AreYouSure", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Art() As String
            Get
                Return ResourceManager.GetString("Art", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Arts() As String
            Get
                Return ResourceManager.GetString("Arts", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ArtsUpdated() As String
            Get
                Return ResourceManager.GetString("ArtsUpdated", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Attention() As String
            Get
                Return ResourceManager.GetString("Attention", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Available() As String
            Get
                Return ResourceManager.GetString("Available", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property AvailableGamesOnServer() As String
            Get
                Return ResourceManager.GetString("AvailableGamesOnServer", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property AvailableSystems() As String
            Get
                Return ResourceManager.GetString("AvailableSystems", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property AvailableVariables() As String
            Get
                Return ResourceManager.GetString("AvailableVariables", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Cancel() As String
            Get
                Return ResourceManager.GetString("Cancel", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property CatverNotFound() As String
            Get
                Return ResourceManager.GetString("CatverNotFound", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ClearFilter() As String
            Get
                Return ResourceManager.GetString("ClearFilter", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Command() As String
            Get
                Return ResourceManager.GetString("Command", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Compatibility() As String
            Get
                Return ResourceManager.GetString("Compatibility", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ConfigEmu() As String
            Get
                Return ResourceManager.GetString("ConfigEmu", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Confirmation() As String
            Get
                Return ResourceManager.GetString("Confirmation", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ConnectionTimedOut() As String
            Get
                Return ResourceManager.GetString("ConnectionTimedOut", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Contains() As String
            Get
                Return ResourceManager.GetString("Contains", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ContainsNot() As String
            Get
                Return ResourceManager.GetString("ContainsNot", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Copy() As String
            Get
                Return ResourceManager.GetString("Copy", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Cover() As String
            Get
                Return ResourceManager.GetString("Cover", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Covers() As String
            Get
                Return ResourceManager.GetString("Covers", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property CoversUpdated() As String
            Get
                Return ResourceManager.GetString("CoversUpdated", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Dark() As String
            Get
                Return ResourceManager.GetString("Dark", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Database() As String
            Get
                Return ResourceManager.GetString("Database", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property DatabaseCreationSuspended() As String
            Get
                Return ResourceManager.GetString("DatabaseCreationSuspended", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property DatabaseImported() As String
            Get
                Return ResourceManager.GetString("DatabaseImported", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property DatabaseReadFileError() As String
            Get
                Return ResourceManager.GetString("DatabaseReadFileError", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property DatabaseSaved() As String
            Get
                Return ResourceManager.GetString("DatabaseSaved", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property DatabaseValuesOverwritten() As String
            Get
                Return ResourceManager.GetString("DatabaseValuesOverwritten", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property DbEdit() As String
            Get
                Return ResourceManager.GetString("DbEdit", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property DbUpdate() As String
            Get
                Return ResourceManager.GetString("DbUpdate", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Delete() As String
            Get
                Return ResourceManager.GetString("Delete", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Description() As String
            Get
                Return ResourceManager.GetString("Description", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Details() As String
            Get
                Return ResourceManager.GetString("Details", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Displayed() As String
            Get
                Return ResourceManager.GetString("Displayed", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property DisplayItemsMarkedHidden() As String
            Get
                Return ResourceManager.GetString("DisplayItemsMarkedHidden", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property DisplayMissingItems() As String
            Get
                Return ResourceManager.GetString("DisplayMissingItems", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Done() As String
            Get
                Return ResourceManager.GetString("Done", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property DownloadQuotaOver() As String
            Get
                Return ResourceManager.GetString("DownloadQuotaOver", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property DoYouWantMgalaxyToDownloadFiles() As String
            Get
                Return ResourceManager.GetString("DoYouWantMgalaxyToDownloadFiles", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property DoYouWantToCopyYourGroupFiles() As String
            Get
                Return ResourceManager.GetString("DoYouWantToCopyYourGroupFiles", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property DoYouWantToCopyYourUserFiles() As String
            Get
                Return ResourceManager.GetString("DoYouWantToCopyYourUserFiles", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Duplicate() As String
            Get
                Return ResourceManager.GetString("Duplicate", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Emulator() As String
            Get
                Return ResourceManager.GetString("Emulator", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property EmulatorNotOfficial() As String
            Get
                Return ResourceManager.GetString("EmulatorNotOfficial", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Emulators() As String
            Get
                Return ResourceManager.GetString("Emulators", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property EmulatorSet() As String
            Get
                Return ResourceManager.GetString("EmulatorSet", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Enable() As String
            Get
                Return ResourceManager.GetString("Enable", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property EssentialFileReadError() As String
            Get
                Return ResourceManager.GetString("EssentialFileReadError", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Executable() As String
            Get
                Return ResourceManager.GetString("Executable", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Export() As String
            Get
                Return ResourceManager.GetString("Export", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ExportingArts() As String
            Get
                Return ResourceManager.GetString("ExportingArts", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ExportingCovers() As String
            Get
                Return ResourceManager.GetString("ExportingCovers", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ExportingDatabase() As String
            Get
                Return ResourceManager.GetString("ExportingDatabase", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ExportingFavorites() As String
            Get
                Return ResourceManager.GetString("ExportingFavorites", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ExportingLogos() As String
            Get
                Return ResourceManager.GetString("ExportingLogos", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ExportingMedia() As String
            Get
                Return ResourceManager.GetString("ExportingMedia", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ExportingRoms() As String
            Get
                Return ResourceManager.GetString("ExportingRoms", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ExportingScreenshots() As String
            Get
                Return ResourceManager.GetString("ExportingScreenshots", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ExportingVideos() As String
            Get
                Return ResourceManager.GetString("ExportingVideos", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Extensions() As String
            Get
                Return ResourceManager.GetString("Extensions", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Extra() As String
            Get
                Return ResourceManager.GetString("Extra", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property FatalError() As String
            Get
                Return ResourceManager.GetString("FatalError", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Favorite() As String
            Get
                Return ResourceManager.GetString("Favorite", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Favorites() As String
            Get
                Return ResourceManager.GetString("Favorites", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property FavoriteSet() As String
            Get
                Return ResourceManager.GetString("FavoriteSet", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property FileCopyErrorExportCancelled() As String
            Get
                Return ResourceManager.GetString("FileCopyErrorExportCancelled", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property FileName() As String
            Get
                Return ResourceManager.GetString("FileName", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Filter_verb() As String
            Get
                Return ResourceManager.GetString("Filter_verb", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property FirstStepGetTextualData() As String
            Get
                Return ResourceManager.GetString("FirstStepGetTextualData", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Genre() As String
            Get
                Return ResourceManager.GetString("Genre", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property GenreInfosUpdated() As String
            Get
                Return ResourceManager.GetString("GenreInfosUpdated", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property GetFullHistory() As String
            Get
                Return ResourceManager.GetString("GetFullHistory", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property GetFullHistoryOrSynopsisOnly() As String
            Get
                Return ResourceManager.GetString("GetFullHistoryOrSynopsisOnly", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property GetSynopsisOnly() As String
            Get
                Return ResourceManager.GetString("GetSynopsisOnly", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property GettingRomFilesInfo() As String
            Get
                Return ResourceManager.GetString("GettingRomFilesInfo", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property GroupSystemDelete() As String
            Get
                Return ResourceManager.GetString("GroupSystemDelete", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Help() As String
            Get
                Return ResourceManager.GetString("Help", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Helper() As String
            Get
                Return ResourceManager.GetString("Helper", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Hidden() As String
            Get
                Return ResourceManager.GetString("Hidden", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Hour() As String
            Get
                Return ResourceManager.GetString("Hour", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Hours() As String
            Get
                Return ResourceManager.GetString("Hours", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Import() As String
            Get
                Return ResourceManager.GetString("Import", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property InitGroupHelpMessage() As String
            Get
                Return ResourceManager.GetString("InitGroupHelpMessage", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property InitHelpMessage() As String
            Get
                Return ResourceManager.GetString("InitHelpMessage", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property IsInferiorTo() As String
            Get
                Return ResourceManager.GetString("IsInferiorTo", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property IsSuperiorTo() As String
            Get
                Return ResourceManager.GetString("IsSuperiorTo", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Keyword() As String
            Get
                Return ResourceManager.GetString("Keyword", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Language() As String
            Get
                Return ResourceManager.GetString("Language", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Logo() As String
            Get
                Return ResourceManager.GetString("Logo", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Logos() As String
            Get
                Return ResourceManager.GetString("Logos", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property LogosUpdated() As String
            Get
                Return ResourceManager.GetString("LogosUpdated", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Main() As String
            Get
                Return ResourceManager.GetString("Main", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MameDatabase() As String
            Get
                Return ResourceManager.GetString("MameDatabase", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MameDbBuildRequirement_1() As String
            Get
                Return ResourceManager.GetString("MameDbBuildRequirement_1", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MameDbBuildRequirement_2() As String
            Get
                Return ResourceManager.GetString("MameDbBuildRequirement_2", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MameDbCreationSteps_1() As String
            Get
                Return ResourceManager.GetString("MameDbCreationSteps_1", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MameDbCreationSteps_2() As String
            Get
                Return ResourceManager.GetString("MameDbCreationSteps_2", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MameDbCreationSteps_3() As String
            Get
                Return ResourceManager.GetString("MameDbCreationSteps_3", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MameDbCreationSteps_3b() As String
            Get
                Return ResourceManager.GetString("MameDbCreationSteps_3b", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MameDbCreationSteps_4() As String
            Get
                Return ResourceManager.GetString("MameDbCreationSteps_4", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MameDbCreationSteps_5() As String
            Get
                Return ResourceManager.GetString("MameDbCreationSteps_5", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MameDbCreationSteps_6() As String
            Get
                Return ResourceManager.GetString("MameDbCreationSteps_6", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MameDbCreationSteps_7() As String
            Get
                Return ResourceManager.GetString("MameDbCreationSteps_7", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MameGamesData() As String
            Get
                Return ResourceManager.GetString("MameGamesData", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MameGamesExclusion() As String
            Get
                Return ResourceManager.GetString("MameGamesExclusion", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MameGamesExclusion_Text1() As String
            Get
                Return ResourceManager.GetString("MameGamesExclusion_Text1", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MameGamesExclusion_Text2() As String
            Get
                Return ResourceManager.GetString("MameGamesExclusion_Text2", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Maximized() As String
            Get
                Return ResourceManager.GetString("Maximized", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MaximumThreadsNumberReached() As String
            Get
                Return ResourceManager.GetString("MaximumThreadsNumberReached", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Media() As String
            Get
                Return ResourceManager.GetString("Media", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MediaDataUpdate() As String
            Get
                Return ResourceManager.GetString("MediaDataUpdate", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Medias() As String
            Get
                Return ResourceManager.GetString("Medias", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MediaUpdated() As String
            Get
                Return ResourceManager.GetString("MediaUpdated", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Medium() As String
            Get
                Return ResourceManager.GetString("Medium", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Members() As String
            Get
                Return ResourceManager.GetString("Members", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property mGalaxyPremiumLicensedTo() As String
            Get
                Return ResourceManager.GetString("mGalaxyPremiumLicensedTo", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Minimized() As String
            Get
                Return ResourceManager.GetString("Minimized", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Minute() As String
            Get
                Return ResourceManager.GetString("Minute", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Minutes() As String
            Get
                Return ResourceManager.GetString("Minutes", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Miscellaneous() As String
            Get
                Return ResourceManager.GetString("Miscellaneous", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Missing() As String
            Get
                Return ResourceManager.GetString("Missing", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MoveToRecycleBin() As String
            Get
                Return ResourceManager.GetString("MoveToRecycleBin", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MoviesUpdated() As String
            Get
                Return ResourceManager.GetString("MoviesUpdated", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Name() As String
            Get
                Return ResourceManager.GetString("Name", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property NewMGalaxyVersionDownload() As String
            Get
                Return ResourceManager.GetString("NewMGalaxyVersionDownload", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property No() As String
            Get
                Return ResourceManager.GetString("No", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property NoConnectionOrOffline() As String
            Get
                Return ResourceManager.GetString("NoConnectionOrOffline", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property None() As String
            Get
                Return ResourceManager.GetString("None", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Normal() As String
            Get
                Return ResourceManager.GetString("Normal", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Notification() As String
            Get
                Return ResourceManager.GetString("Notification", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property NotMameApplication() As String
            Get
                Return ResourceManager.GetString("NotMameApplication", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property NotUsed() As String
            Get
                Return ResourceManager.GetString("NotUsed", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property NplayersNotFound() As String
            Get
                Return ResourceManager.GetString("NplayersNotFound", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Open() As String
            Get
                Return ResourceManager.GetString("Open", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property OpenDestinationFolder() As String
            Get
                Return ResourceManager.GetString("OpenDestinationFolder", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property OpenInExplorer() As String
            Get
                Return ResourceManager.GetString("OpenInExplorer", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property OpenLogsFolder() As String
            Get
                Return ResourceManager.GetString("OpenLogsFolder", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Original() As String
            Get
                Return ResourceManager.GetString("Original", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property OutputScreen() As String
            Get
                Return ResourceManager.GetString("OutputScreen", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Overview() As String
            Get
                Return ResourceManager.GetString("Overview", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property OverviewInfosUpdated() As String
            Get
                Return ResourceManager.GetString("OverviewInfosUpdated", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Password() As String
            Get
                Return ResourceManager.GetString("Password", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Path() As String
            Get
                Return ResourceManager.GetString("Path", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property PathDefined() As String
            Get
                Return ResourceManager.GetString("PathDefined", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property PathNotDefined_Emus() As String
            Get
                Return ResourceManager.GetString("PathNotDefined_Emus", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property PathNotDefined_Roms() As String
            Get
                Return ResourceManager.GetString("PathNotDefined_Roms", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property PathNotDefinedOrInvalid() As String
            Get
                Return ResourceManager.GetString("PathNotDefinedOrInvalid", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property PermanentlyDelete() As String
            Get
                Return ResourceManager.GetString("PermanentlyDelete", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property PermanentlyDeleteConfirmation() As String
            Get
                Return ResourceManager.GetString("PermanentlyDeleteConfirmation", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property PermanentlyDeleteHidden() As String
            Get
                Return ResourceManager.GetString("PermanentlyDeleteHidden", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property PermanentlyDeleteHiddenConfirmation() As String
            Get
                Return ResourceManager.GetString("PermanentlyDeleteHiddenConfirmation", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Pick() As String
            Get
                Return ResourceManager.GetString("Pick", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Players() As String
            Get
                Return ResourceManager.GetString("Players", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property PlayersInfosUpdated() As String
            Get
                Return ResourceManager.GetString("PlayersInfosUpdated", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property PreferredLanguage() As String
            Get
                Return ResourceManager.GetString("PreferredLanguage", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property PreferredRegion() As String
            Get
                Return ResourceManager.GetString("PreferredRegion", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property PreLaunch() As String
            Get
                Return ResourceManager.GetString("PreLaunch", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property PrevDatabaseErased() As String
            Get
                Return ResourceManager.GetString("PrevDatabaseErased", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Preview() As String
            Get
                Return ResourceManager.GetString("Preview", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Process() As String
            Get
                Return ResourceManager.GetString("Process", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Quit() As String
            Get
                Return ResourceManager.GetString("Quit", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Ready() As String
            Get
                Return ResourceManager.GetString("Ready", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Refresh() As String
            Get
                Return ResourceManager.GetString("Refresh", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RefToMissingRomsDeleted() As String
            Get
                Return ResourceManager.GetString("RefToMissingRomsDeleted", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Release() As String
            Get
                Return ResourceManager.GetString("Release", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ReleaseInfosUpdated() As String
            Get
                Return ResourceManager.GetString("ReleaseInfosUpdated", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RemoveRefToMissingRoms() As String
            Get
                Return ResourceManager.GetString("RemoveRefToMissingRoms", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RemoveTaggedProperty() As String
            Get
                Return ResourceManager.GetString("RemoveTaggedProperty", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Rename() As String
            Get
                Return ResourceManager.GetString("Rename", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ReplacePreviousData() As String
            Get
                Return ResourceManager.GetString("ReplacePreviousData", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Requirement() As String
            Get
                Return ResourceManager.GetString("Requirement", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Reset() As String
            Get
                Return ResourceManager.GetString("Reset", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ResetConfirmation() As String
            Get
                Return ResourceManager.GetString("ResetConfirmation", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RestartAppToApply() As String
            Get
                Return ResourceManager.GetString("RestartAppToApply", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ResumeDatabaseUpdate() As String
            Get
                Return ResourceManager.GetString("ResumeDatabaseUpdate", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RevealInExplorer() As String
            Get
                Return ResourceManager.GetString("RevealInExplorer", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Reverse() As String
            Get
                Return ResourceManager.GetString("Reverse", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Rom() As String
            Get
                Return ResourceManager.GetString("Rom", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RomFolderEmpty() As String
            Get
                Return ResourceManager.GetString("RomFolderEmpty", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Roms() As String
            Get
                Return ResourceManager.GetString("Roms", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RomsDataUpdate() As String
            Get
                Return ResourceManager.GetString("RomsDataUpdate", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Rules() As String
            Get
                Return ResourceManager.GetString("Rules", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RunwayWillNowQuit() As String
            Get
                Return ResourceManager.GetString("RunwayWillNowQuit", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property SameAsSelected() As String
            Get
                Return ResourceManager.GetString("SameAsSelected", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Save() As String
            Get
                Return ResourceManager.GetString("Save", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Screenshot() As String
            Get
                Return ResourceManager.GetString("Screenshot", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Screenshots() As String
            Get
                Return ResourceManager.GetString("Screenshots", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ScreenshotsUpdated() As String
            Get
                Return ResourceManager.GetString("ScreenshotsUpdated", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Script() As String
            Get
                Return ResourceManager.GetString("Script", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Second() As String
            Get
                Return ResourceManager.GetString("Second", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Seconds() As String
            Get
                Return ResourceManager.GetString("Seconds", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property SecondStepGetImagesMovies() As String
            Get
                Return ResourceManager.GetString("SecondStepGetImagesMovies", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property SelectDirectoryForArchive() As String
            Get
                Return ResourceManager.GetString("SelectDirectoryForArchive", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property SelectDuplicateItemsThatContainKeyword() As String
            Get
                Return ResourceManager.GetString("SelectDuplicateItemsThatContainKeyword", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property SelectDuplicateItemsThatDontContainKeyword() As String
            Get
                Return ResourceManager.GetString("SelectDuplicateItemsThatDontContainKeyword", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Selected() As String
            Get
                Return ResourceManager.GetString("Selected", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property SelectItemsThatContainKeyword() As String
            Get
                Return ResourceManager.GetString("SelectItemsThatContainKeyword", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property SeriousServerProblem() As String
            Get
                Return ResourceManager.GetString("SeriousServerProblem", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Server() As String
            Get
                Return ResourceManager.GetString("Server", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Settings() As String
            Get
                Return ResourceManager.GetString("Settings", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ShowPreview() As String
            Get
                Return ResourceManager.GetString("ShowPreview", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property SmartGroups() As String
            Get
                Return ResourceManager.GetString("SmartGroups", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Start() As String
            Get
                Return ResourceManager.GetString("Start", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property State() As String
            Get
                Return ResourceManager.GetString("State", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property StopSuspend() As String
            Get
                Return ResourceManager.GetString("StopSuspend", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property SubmittedGames() As String
            Get
                Return ResourceManager.GetString("SubmittedGames", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property SwitchFilenamesDescriptions() As String
            Get
                Return ResourceManager.GetString("SwitchFilenamesDescriptions", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Synopsis() As String
            Get
                Return ResourceManager.GetString("Synopsis", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property System() As String
            Get
                Return ResourceManager.GetString("System", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property SystemNotExistsOnServer() As String
            Get
                Return ResourceManager.GetString("SystemNotExistsOnServer", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property SystemNotOfficial() As String
            Get
                Return ResourceManager.GetString("SystemNotOfficial", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Systems() As String
            Get
                Return ResourceManager.GetString("Systems", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Tagged() As String
            Get
                Return ResourceManager.GetString("Tagged", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property TaggedSet() As String
            Get
                Return ResourceManager.GetString("TaggedSet", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Texts() As String
            Get
                Return ResourceManager.GetString("Texts", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Theme() As String
            Get
                Return ResourceManager.GetString("Theme", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property TooManyUnknownGames() As String
            Get
                Return ResourceManager.GetString("TooManyUnknownGames", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Total() As String
            Get
                Return ResourceManager.GetString("Total", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property UnableCreateWriteDataFolder() As String
            Get
                Return ResourceManager.GetString("UnableCreateWriteDataFolder", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property UnableLaunchIntegrityCheck() As String
            Get
                Return ResourceManager.GetString("UnableLaunchIntegrityCheck", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property UnableReadRegistryKey() As String
            Get
                Return ResourceManager.GetString("UnableReadRegistryKey", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property UnableToCopyBaseFiles() As String
            Get
                Return ResourceManager.GetString("UnableToCopyBaseFiles", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property UnableUpdateRenew() As String
            Get
                Return ResourceManager.GetString("UnableUpdateRenew", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Update() As String
            Get
                Return ResourceManager.GetString("Update", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property UpdateEverything() As String
            Get
                Return ResourceManager.GetString("UpdateEverything", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property UpdateRomDataFirst() As String
            Get
                Return ResourceManager.GetString("UpdateRomDataFirst", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property UpdateSelectedGames() As String
            Get
                Return ResourceManager.GetString("UpdateSelectedGames", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property UpdatingDataFor() As String
            Get
                Return ResourceManager.GetString("UpdatingDataFor", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Used() As String
            Get
                Return ResourceManager.GetString("Used", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property UseDatabase() As String
            Get
                Return ResourceManager.GetString("UseDatabase", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Username() As String
            Get
                Return ResourceManager.GetString("Username", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property UsernamePasswordWrong() As String
            Get
                Return ResourceManager.GetString("UsernamePasswordWrong", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property UserSystemDelete() As String
            Get
                Return ResourceManager.GetString("UserSystemDelete", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property UserSystemIsGroupMember() As String
            Get
                Return ResourceManager.GetString("UserSystemIsGroupMember", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property UserSystems() As String
            Get
                Return ResourceManager.GetString("UserSystems", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property UseScript() As String
            Get
                Return ResourceManager.GetString("UseScript", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ValidArtFolder() As String
            Get
                Return ResourceManager.GetString("ValidArtFolder", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ValidCoverFolder() As String
            Get
                Return ResourceManager.GetString("ValidCoverFolder", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ValidImageFolder() As String
            Get
                Return ResourceManager.GetString("ValidImageFolder", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ValidLogoFolder() As String
            Get
                Return ResourceManager.GetString("ValidLogoFolder", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ValidMameApp() As String
            Get
                Return ResourceManager.GetString("ValidMameApp", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ValidMediumFolder() As String
            Get
                Return ResourceManager.GetString("ValidMediumFolder", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ValidMovieFolder() As String
            Get
                Return ResourceManager.GetString("ValidMovieFolder", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ValidRomFolder() As String
            Get
                Return ResourceManager.GetString("ValidRomFolder", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ValidScreenshotFolder() As String
            Get
                Return ResourceManager.GetString("ValidScreenshotFolder", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Vertical() As String
            Get
                Return ResourceManager.GetString("Vertical", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Video() As String
            Get
                Return ResourceManager.GetString("Video", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Videos() As String
            Get
                Return ResourceManager.GetString("Videos", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property VisibilitySet() As String
            Get
                Return ResourceManager.GetString("VisibilitySet", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property WhatDoYouWantToDo() As String
            Get
                Return ResourceManager.GetString("WhatDoYouWantToDo", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property WhyUpgradeToPremium() As String
            Get
                Return ResourceManager.GetString("WhyUpgradeToPremium", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Yes() As String
            Get
                Return ResourceManager.GetString("Yes", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Your1yearLicenceExpiredOn() As String
            Get
                Return ResourceManager.GetString("Your1yearLicenceExpiredOn", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
