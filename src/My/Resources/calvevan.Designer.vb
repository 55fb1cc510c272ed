Option Strict On
Option Explicit On


Namespace My.Resources
    
    '''<summary>
    '''  Класс ресурса со строгой типизацией для поиска локализованных строк и т.д.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Class calvevan
        
        Private Shared resourceMan As Global.System.Resources.ResourceManager
        
        Private Shared resourceCulture As Global.System.Globalization.CultureInfo
        
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Friend Sub New()
            MyBase.New
        End Sub
        
        '''<summary>
        '''  Возвращает кэшированный экземпляр ResourceManager, использованный этим классом.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("calvevan.calvevan", GetType(calvevan).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Перезаписывает свойство CurrentUICulture текущего потока для всех
        '''  обращений к ресурсу с помощью этого класса ресурса со строгой типизацией.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        Friend Shared ReadOnly Property Action10Text() As String
            Get
                Return ResourceManager.GetString("Action10Text", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Action11bText() As String
            Get
                Return ResourceManager.GetString("Action11bText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Action11Text() As String
            Get
                Return ResourceManager.GetString("Action11Text", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Action12Text() As String
            Get
                Return ResourceManager.GetString("Action12Text", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Action13Text() As String
            Get
                Return ResourceManager.GetString("Action13Text", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Action14ErrorMessageText() As String
            Get
                Return ResourceManager.GetString("Action14ErrorMessageText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Action14Text() As String
            Get
                Return ResourceManager.GetString("Action14Text", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Action15Text() As String
            Get
                Return ResourceManager.GetString("Action15Text", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Action16Text() As String
            Get
                Return ResourceManager.GetString("Action16Text", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Action17Text() As String
            Get
                Return ResourceManager.GetString("Action17Text", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Action18Text() As String
            Get
                Return ResourceManager.GetString("Action18Text", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Action19Text() As String
            Get
                Return ResourceManager.GetString("Action19Text", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Action1Text() As String
            Get
                Return ResourceManager.GetString("Action1Text", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Action2ErrorText() As String
            Get
                Return ResourceManager.GetString("Action2ErrorText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Action2Text() As String
            Get
                Return ResourceManager.GetString("Action2Text", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Action3Text() As String
            Get
                Return ResourceManager.GetString("Action3Text", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Action4Text() As String
            Get
                Return ResourceManager.GetString("Action4Text", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Action5Text() As String
            Get
                Return ResourceManager.GetString("Action5Text", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Action6ErrorText() As String
            Get
                Return ResourceManager.GetString("Action6ErrorText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Action6Text() As String
            Get
                Return ResourceManager.GetString("Action6Text", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Action7Text() As String
            Get
                Return ResourceManager.GetString("Action7Text", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Action8ErrorText() As String
            Get
                Return ResourceManager.GetString("Action8ErrorText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Action8Text() As String
            Get
                Return ResourceManager.GetString("Action8Text", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Action9Text() As String
            Get
                Return ResourceManager.GetString("Action9Text", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AgreementValidationWarningMessageText() As String
            Get
                Return ResourceManager.GetString("AgreementValidationWarningMessageText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property BrowseLicenseFileTitleText() As String
            Get
                Return ResourceManager.GetString("BrowseLicenseFileTitleText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property btnAssumeText() As String
            Get
                Return ResourceManager.GetString("btnAssumeText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property btnBackText() As String
            Get
                Return ResourceManager.GetString("btnBackText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property btnBrowseLicenseText() As String
            Get
                Return ResourceManager.GetString("btnBrowseLicenseText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property btnBrowseText() As String
            Get
                Return ResourceManager.GetString("btnBrowseText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property btnCancelText() As String
            Get
                Return ResourceManager.GetString("btnCancelText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property btnCompliteText() As String
            Get
                Return ResourceManager.GetString("btnCompliteText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property btnExitText() As String
            Get
                Return ResourceManager.GetString("btnExitText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property btnHelpText() As String
            Get
                Return ResourceManager.GetString("btnHelpText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property btnInstall_1Text() As String
            Get
                Return ResourceManager.GetString("btnInstall_1Text", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property btnInstall_2Text() As String
            Get
                Return ResourceManager.GetString("btnInstall_2Text", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property btnInstall_3Text() As String
            Get
                Return ResourceManager.GetString("btnInstall_3Text", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property btnInstall_4Text() As String
            Get
                Return ResourceManager.GetString("btnInstall_4Text", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property btnInstallText() As String
            Get
                Return ResourceManager.GetString("btnInstallText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property btnLearnText() As String
            Get
                Return ResourceManager.GetString("btnLearnText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property btnNextStepText() As String
            Get
                Return ResourceManager.GetString("btnNextStepText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property btnNoAssumeText() As String
            Get
                Return ResourceManager.GetString("btnNoAssumeText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property btnPrerequresText() As String
            Get
                Return ResourceManager.GetString("btnPrerequresText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property btnPrintText() As String
            Get
                Return ResourceManager.GetString("btnPrintText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property btnSendViaEmailText() As String
            Get
                Return ResourceManager.GetString("btnSendViaEmailText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property btnSiteText() As String
            Get
                Return ResourceManager.GetString("btnSiteText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property btnStepBackText() As String
            Get
                Return ResourceManager.GetString("btnStepBackText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Cancel_ButtonText() As String
            Get
                Return ResourceManager.GetString("Cancel_ButtonText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property cbAutostartText() As String
            Get
                Return ResourceManager.GetString("cbAutostartText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property cbCreateGroupText() As String
            Get
                Return ResourceManager.GetString("cbCreateGroupText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property cbShortcutOnDesktopText() As String
            Get
                Return ResourceManager.GetString("cbShortcutOnDesktopText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CriticalErrorWhileWritingDumpMessageText() As String
            Get
                Return ResourceManager.GetString("CriticalErrorWhileWritingDumpMessageText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ErrorListToolTipText() As String
            Get
                Return ResourceManager.GetString("ErrorListToolTipText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ErrorMessageText() As String
            Get
                Return ResourceManager.GetString("ErrorMessageText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ErrorSendingDumpMessageText() As String
            Get
                Return ResourceManager.GetString("ErrorSendingDumpMessageText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ErrorWhileReadingLicenseFileMessageText() As String
            Get
                Return ResourceManager.GetString("ErrorWhileReadingLicenseFileMessageText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ExitConfirmationMessageText() As String
            Get
                Return ResourceManager.GetString("ExitConfirmationMessageText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property FileCreationErrorMessageText() As String
            Get
                Return ResourceManager.GetString("FileCreationErrorMessageText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property FileText() As String
            Get
                Return ResourceManager.GetString("FileText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property FinishedText() As String
            Get
                Return ResourceManager.GetString("FinishedText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmHeaderText() As String
            Get
                Return ResourceManager.GetString("frmHeaderText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property gbArchiveDBText() As String
            Get
                Return ResourceManager.GetString("gbArchiveDBText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property gbCheckUpComponentsText() As String
            Get
                Return ResourceManager.GetString("gbCheckUpComponentsText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property gbErrRaisedText() As String
            Get
                Return ResourceManager.GetString("gbErrRaisedText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property gbFunctionalLimitationText() As String
            Get
                Return ResourceManager.GetString("gbFunctionalLimitationText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property gbInstallText() As String
            Get
                Return ResourceManager.GetString("gbInstallText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property gbMediaInstallText() As String
            Get
                Return ResourceManager.GetString("gbMediaInstallText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property gbPlacementsText() As String
            Get
                Return ResourceManager.GetString("gbPlacementsText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property gbShortcutsText() As String
            Get
                Return ResourceManager.GetString("gbShortcutsText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property gbSQLAccessText() As String
            Get
                Return ResourceManager.GetString("gbSQLAccessText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property GroupNameText() As String
            Get
                Return ResourceManager.GetString("GroupNameText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property InstallationLocationDescriptionText() As String
            Get
                Return ResourceManager.GetString("InstallationLocationDescriptionText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property lblCurrentActionText() As String
            Get
                Return ResourceManager.GetString("lblCurrentActionText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property lblInstallMode1Text() As String
            Get
                Return ResourceManager.GetString("lblInstallMode1Text", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property lblInstallMode2Text() As String
            Get
                Return ResourceManager.GetString("lblInstallMode2Text", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property lblInstanceNameText() As String
            Get
                Return ResourceManager.GetString("lblInstanceNameText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property lblLanguageSelectionText() As String
            Get
                Return ResourceManager.GetString("lblLanguageSelectionText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property lblOpenHelpFileText() As String
            Get
                Return ResourceManager.GetString("lblOpenHelpFileText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property lblOperDBNameText() As String
            Get
                Return ResourceManager.GetString("lblOperDBNameText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property lblPurgeTempFilesText() As String
            Get
                Return ResourceManager.GetString("lblPurgeTempFilesText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property lblRunUpdaterText() As String
            Get
                Return ResourceManager.GetString("lblRunUpdaterText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property lblSqlAccountPasswordText() As String
            Get
                Return ResourceManager.GetString("lblSqlAccountPasswordText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property lblSqlUserAccountInfoText() As String
            Get
                Return ResourceManager.GetString("lblSqlUserAccountInfoText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property lblSqlUserNameText() As String
            Get
                Return ResourceManager.GetString("lblSqlUserNameText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property lblStartAppText() As String
            Get
                Return ResourceManager.GetString("lblStartAppText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property lblVersionText() As String
            Get
                Return ResourceManager.GetString("lblVersionText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LicencePrintPageHeader() As String
            Get
                Return ResourceManager.GetString("LicencePrintPageHeader", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LicenseFileFilterText() As String
            Get
                Return ResourceManager.GetString("LicenseFileFilterText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Message1Text() As String
            Get
                Return ResourceManager.GetString("Message1Text", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Message2Text() As String
            Get
                Return ResourceManager.GetString("Message2Text", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Message3Text() As String
            Get
                Return ResourceManager.GetString("Message3Text", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Message4Text() As String
            Get
                Return ResourceManager.GetString("Message4Text", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Message5Text() As String
            Get
                Return ResourceManager.GetString("Message5Text", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Message6Text() As String
            Get
                Return ResourceManager.GetString("Message6Text", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Message7Text() As String
            Get
                Return ResourceManager.GetString("Message7Text", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property MissingXmlFileErrorText() As String
            Get
                Return ResourceManager.GetString("MissingXmlFileErrorText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property NetworkErrorMessageText() As String
            Get
                Return ResourceManager.GetString("NetworkErrorMessageText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property OK_ButtonText() As String
            Get
                Return ResourceManager.GetString("OK_ButtonText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RegistryAccessErrorMessageText() As String
            Get
                Return ResourceManager.GetString("RegistryAccessErrorMessageText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ShortCutName1Text() As String
            Get
                Return ResourceManager.GetString("ShortCutName1Text", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ShortCutName2Text() As String
            Get
                Return ResourceManager.GetString("ShortCutName2Text", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ShortCutName3Text() As String
            Get
                Return ResourceManager.GetString("ShortCutName3Text", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ShortCutName4Text() As String
            Get
                Return ResourceManager.GetString("ShortCutName4Text", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ShortCutName5Text() As String
            Get
                Return ResourceManager.GetString("ShortCutName5Text", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ShortCutName6Text() As String
            Get
                Return ResourceManager.GetString("ShortCutName6Text", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ShortcutTooltip1Text() As String
            Get
                Return ResourceManager.GetString("ShortcutTooltip1Text", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ShortcutTooltip2Text() As String
            Get
                Return ResourceManager.GetString("ShortcutTooltip2Text", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ShortcutTooltip3Text() As String
            Get
                Return ResourceManager.GetString("ShortcutTooltip3Text", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ShortcutTooltip4Text() As String
            Get
                Return ResourceManager.GetString("ShortcutTooltip4Text", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ShortcutTooltip5Text() As String
            Get
                Return ResourceManager.GetString("ShortcutTooltip5Text", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ShortcutTooltip6Text() As String
            Get
                Return ResourceManager.GetString("ShortcutTooltip6Text", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SqlTimeoutMessageText() As String
            Get
                Return ResourceManager.GetString("SqlTimeoutMessageText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SQLValidationErrorMessage2Text() As String
            Get
                Return ResourceManager.GetString("SQLValidationErrorMessage2Text", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SQLValidationErrorMessageText() As String
            Get
                Return ResourceManager.GetString("SQLValidationErrorMessageText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property tbCompliteText() As String
            Get
                Return ResourceManager.GetString("tbCompliteText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property tbErrInfoText() As String
            Get
                Return ResourceManager.GetString("tbErrInfoText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property tbInstallationNotify2Text() As String
            Get
                Return ResourceManager.GetString("tbInstallationNotify2Text", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property tbInstallationNotifyText() As String
            Get
                Return ResourceManager.GetString("tbInstallationNotifyText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property tbLicenseText() As String
            Get
                Return ResourceManager.GetString("tbLicenseText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property tbLicLimitationText() As String
            Get
                Return ResourceManager.GetString("tbLicLimitationText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property tbNeedSQLText() As String
            Get
                Return ResourceManager.GetString("tbNeedSQLText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property tbNotifyText() As String
            Get
                Return ResourceManager.GetString("tbNotifyText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property tbPrerequestiesInfoText() As String
            Get
                Return ResourceManager.GetString("tbPrerequestiesInfoText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property tbTechReqServerText() As String
            Get
                Return ResourceManager.GetString("tbTechReqServerText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property UnpackedFilesText() As String
            Get
                Return ResourceManager.GetString("UnpackedFilesText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property UnpackedText() As String
            Get
                Return ResourceManager.GetString("UnpackedText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ViewMediaWarningMessageText() As String
            Get
                Return ResourceManager.GetString("ViewMediaWarningMessageText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WarningMessage1() As String
            Get
                Return ResourceManager.GetString("WarningMessage1", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WarningMessage2() As String
            Get
                Return ResourceManager.GetString("WarningMessage2", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WScriptErrorMessage() As String
            Get
                Return ResourceManager.GetString("WScriptErrorMessage", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
