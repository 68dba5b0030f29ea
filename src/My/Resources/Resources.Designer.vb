Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("BelraNia.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property box() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("box", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ExitLOver() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ExitLOver", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ExitLUp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ExitLUp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ExitROver() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ExitROver", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ExitRUp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ExitRUp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property FilesSECUREOver() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FilesSECUREOver", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property FilesSECUREUp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FilesSECUREUp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HelpLOver() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HelpLOver", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HelpLOver1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HelpLOver1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HelpLUp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HelpLUp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HelpLUp1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HelpLUp1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property NextROver() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NextROver", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property NextRUp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NextRUp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Options_BackgroundNoBuy() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Options BackgroundNoBuy", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property OptionsHistoryBackOver() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("OptionsHistoryBackOver", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property OptionsHistoryBackOver1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("OptionsHistoryBackOver1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property OptionsHistoryBackOver2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("OptionsHistoryBackOver2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property OptionsHistoryBackUp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("OptionsHistoryBackUp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property OptionsHistoryBackUp1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("OptionsHistoryBackUp1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property OptionsHistoryBackUp2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("OptionsHistoryBackUp2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property OptionsHistoryBackUp3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("OptionsHistoryBackUp3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonaInfoEditOver() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonaInfoEditOver", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonaInfoEditUp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonaInfoEditUp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonaInfoExitUp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonaInfoExitUp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonaInfoNextOver() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonaInfoNextOver", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonaInfoNextUp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonaInfoNextUp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property personalAddFilesaddup() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("personalAddFilesaddup", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalBase() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalBase", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalBase1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalBase1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalBaseNoBuy() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalBaseNoBuy", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property personalBuyOver() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("personalBuyOver", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property personalBuyOver1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("personalBuyOver1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property personalBuyUp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("personalBuyUp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property personalBuyUp1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("personalBuyUp1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalComputerOver() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalComputerOver", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalComputerOver1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalComputerOver1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalComputerUp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalComputerUp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalComputerUp1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalComputerUp1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalEmail2BackOver() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalEmail2BackOver", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalEmail2BackUp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalEmail2BackUp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalEmail2SendOver() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalEmail2SendOver", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalEmail2SendUp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalEmail2SendUp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalExitOver() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalExitOver", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalExitOver1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalExitOver1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalExitUp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalExitUp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalExitUp1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalExitUp1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalFilesAddOver() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalFilesAddOver", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalFilesAddUp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalFilesAddUp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalFilesAddUp1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalFilesAddUp1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalFilesBase() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalFilesBase", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalFilesBase1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalFilesBase1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalFilesBase2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalFilesBase2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalFilesBase3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalFilesBase3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalFilesBase4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalFilesBase4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalFilesBase5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalFilesBase5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalFilesBaseNoBuy() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalFilesBaseNoBuy", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalFilesBaseNoBuy1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalFilesBaseNoBuy1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalFilesBaseNoBuy2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalFilesBaseNoBuy2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalFilesCloseOver() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalFilesCloseOver", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalFilesCloseUp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalFilesCloseUp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalFilesHelpOver() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalFilesHelpOver", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalFilesHelpUp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalFilesHelpUp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalFilesOver() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalFilesOver", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalFilesOver1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalFilesOver1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalFilesRemoveBAROver() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalFilesRemoveBAROver", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalFilesRemoveBARUp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalFilesRemoveBARUp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalFilesRemoveOver() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalFilesRemoveOver", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalFilesRemoveUp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalFilesRemoveUp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalFilesRestoreOver() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalFilesRestoreOver", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalFilesRestoreUp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalFilesRestoreUp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalFilesRestoreUp1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalFilesRestoreUp1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalFilesSecureOver() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalFilesSecureOver", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalFilesSecureOver1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalFilesSecureOver1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalFilesSecureUp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalFilesSecureUp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalFilesSecureUp1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalFilesSecureUp1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalFilesUp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalFilesUp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalFilesUp1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalFilesUp1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalFilesUpdateOver() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalFilesUpdateOver", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalFilesUpdateOver1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalFilesUpdateOver1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalFilesUpdateUp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalFilesUpdateUp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalFormattingOver() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalFormattingOver", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalFormattingOver1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalFormattingOver1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalFormattingOver2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalFormattingOver2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalFormattingUp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalFormattingUp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalFormattingUp1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalFormattingUp1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Personallicence() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Personallicence", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Personallicence1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Personallicence1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalLoadUp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalLoadUp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalLoginBase() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalLoginBase", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalLoginExitOver() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalLoginExitOver", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalLoginExitUp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalLoginExitUp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalLoginHelpOver() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalLoginHelpOver", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalLoginHelpOver1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalLoginHelpOver1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property personalLoginHelpUp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("personalLoginHelpUp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property personalLoginHelpUp1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("personalLoginHelpUp1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalLoginNextOver() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalLoginNextOver", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalLoginNextUp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalLoginNextUp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalLoginRegistrationOv() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalLoginRegistrationOv", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalLoginRegistrationOver() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalLoginRegistrationOver", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalLoginRegistrationUp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalLoginRegistrationUp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalLoginRegistrationUp1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalLoginRegistrationUp1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalLoginRetype() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalLoginRetype", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalLoginRetype1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalLoginRetype1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalMainPDATab() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalMainPDATab", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalMainPhoneTab() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalMainPhoneTab", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalMainWebTab() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalMainWebTab", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalMemorable() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalMemorable", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalMemorableExitOver() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalMemorableExitOver", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalMemorableExitUp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalMemorableExitUp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalMemorableNextOver() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalMemorableNextOver", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalMemorableNextUp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalMemorableNextUp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalMemorableNextUp1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalMemorableNextUp1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalOptions() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalOptions", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalOptions1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalOptions1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalOptions2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalOptions2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalOptionsBackOver() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalOptionsBackOver", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalOptionsBackOver1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalOptionsBackOver1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalOptionsBackUp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalOptionsBackUp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalOptionsBackUp1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalOptionsBackUp1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalOptionsBackUp2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalOptionsBackUp2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalOptionsEnhancedUp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalOptionsEnhancedUp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalOptionsHistoryOver() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalOptionsHistoryOver", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalOptionsHistoryOver1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalOptionsHistoryOver1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalOptionsHistoryOver2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalOptionsHistoryOver2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalOptionsHistoryUp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalOptionsHistoryUp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalOptionsHistoryUp1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalOptionsHistoryUp1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalOptionsHistoryUp2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalOptionsHistoryUp2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalOptionsHistoryUp3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalOptionsHistoryUp3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalOptionsOTGSectionUp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalOptionsOTGSectionUp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalOptionsOver() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalOptionsOver", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalOptionsOver1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalOptionsOver1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalOptionsUp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalOptionsUp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalOptionsUp1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalOptionsUp1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalOptionsUtilsOver() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalOptionsUtilsOver", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalOptionsUtilsOver1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalOptionsUtilsOver1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalOptionsUtilsUp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalOptionsUtilsUp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalOptionsUtilsUp1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalOptionsUtilsUp1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalOTGSection() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalOTGSection", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalPDAOver() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalPDAOver", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalPDAOver1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalPDAOver1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalPDAOver2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalPDAOver2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalPDAOver3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalPDAOver3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalPDAUp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalPDAUp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalPDAUp1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalPDAUp1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalPDAUp2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalPDAUp2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalPDAUp3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalPDAUp3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalPrefBackOver() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalPrefBackOver", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalPrefBackOver1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalPrefBackOver1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalPrefBackUp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalPrefBackUp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalPrefBackUp1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalPrefBackUp1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalPrefBackUp2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalPrefBackUp2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalPrefBuyOver() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalPrefBuyOver", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalPrefBuyOver1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalPrefBuyOver1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalPrefBuyOver2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalPrefBuyOver2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalPrefEmailOver() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalPrefEmailOver", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalPrefEmailOver1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalPrefEmailOver1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalPrefEmailUp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalPrefEmailUp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalPrefEmailUp1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalPrefEmailUp1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalPrefEmailUp2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalPrefEmailUp2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalPrefs() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalPrefs", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalPrefs1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalPrefs1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalPrefsBuyUp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalPrefsBuyUp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalPrefsBuyUp1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalPrefsBuyUp1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalPrefsBuyUp2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalPrefsBuyUp2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalPrefstxt() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalPrefstxt", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalPrefUpdateOver() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalPrefUpdateOver", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalPrefUpdateOver1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalPrefUpdateOver1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalPrefUpdateUp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalPrefUpdateUp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalPrefUpdateUp1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalPrefUpdateUp1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalPrefUpdateUp2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalPrefUpdateUp2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalSaveOver() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalSaveOver", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalSaveOver1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalSaveOver1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalSaveUp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalSaveUp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalSaveUp1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalSaveUp1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalTemplate() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalTemplate", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalUtils() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalUtils", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalUtils1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalUtils1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalUtilsBackOver() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalUtilsBackOver", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalUtilsBackOver1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalUtilsBackOver1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalUtilsBackOver2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalUtilsBackOver2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalUtilsBackOver3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalUtilsBackOver3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalUtilsBackUp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalUtilsBackUp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalUtilsBackUp1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalUtilsBackUp1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalUtilsBackUp2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalUtilsBackUp2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalUtilsBackUp3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalUtilsBackUp3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property personalUtilsBase() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("personalUtilsBase", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property personalUtilsBaseNoBuy() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("personalUtilsBaseNoBuy", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property personalUtilsBaseNoBuy1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("personalUtilsBaseNoBuy1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalUtilsClearOver() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalUtilsClearOver", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalUtilsClearOver1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalUtilsClearOver1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalUtilsClearUp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalUtilsClearUp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalUtilsClearUp1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalUtilsClearUp1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalUtilsHelpOver() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalUtilsHelpOver", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalUtilsHelpUp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalUtilsHelpUp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalUtilsHelpUp1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalUtilsHelpUp1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalUtilsOnlineOver() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalUtilsOnlineOver", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalUtilsOnlineUp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalUtilsOnlineUp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalUtilsPDAOver() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalUtilsPDAOver", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalUtilsPDAOver1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalUtilsPDAOver1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalUtilsPDAUp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalUtilsPDAUp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalUtilsPDAUp1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalUtilsPDAUp1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalUtilsUploadOver() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalUtilsUploadOver", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalUtilsUploadUp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalUtilsUploadUp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalUtilsUSBOver() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalUtilsUSBOver", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalUtilsUSBOver1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalUtilsUSBOver1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalUtilsUSBUp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalUtilsUSBUp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalUtilsUSBUp1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalUtilsUSBUp1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalUtilsWAPOver() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalUtilsWAPOver", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalUtilsWAPUp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalUtilsWAPUp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalWAPOver() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalWAPOver", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalWAPOver1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalWAPOver1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalWAPROver() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalWAPROver", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalWAPRUp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalWAPRUp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalWAPUp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalWAPUp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalWAPUp1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalWAPUp1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalWarningAcceptOver() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalWarningAcceptOver", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalWarningAcceptOver1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalWarningAcceptOver1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalWarningAcceptOver2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalWarningAcceptOver2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalWarningAcceptUp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalWarningAcceptUp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalWarningAcceptUp1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalWarningAcceptUp1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalWarningAcceptUp2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalWarningAcceptUp2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalWarningCancelOver() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalWarningCancelOver", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalWarningCancelOver1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalWarningCancelOver1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalWarningCancelOver2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalWarningCancelOver2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalWarningCancelUp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalWarningCancelUp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalWarningCancelUp1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalWarningCancelUp1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalWarningCancelUp2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalWarningCancelUp2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalWarningTemplate() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalWarningTemplate", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalWebOver() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalWebOver", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalWebOver1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalWebOver1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalWebOver2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalWebOver2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalWebROver() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalWebROver", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalWebUp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalWebUp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalWebUp1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalWebUp1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PersonalWebUp2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PersonalWebUp2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property regBase() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("regBase", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property RegBuyOver() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RegBuyOver", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property RegBuyUp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RegBuyUp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property RegROver() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RegROver", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property RegRUp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RegRUp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property unreg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("unreg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property UtilExitOver() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("UtilExitOver", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property UtilExitUp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("UtilExitUp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property UtilhelpOver() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("UtilhelpOver", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property UtilhelpUp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("UtilhelpUp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property UtilNextOver() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("UtilNextOver", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property UtilNextUp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("UtilNextUp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property UtilsBackOver() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("UtilsBackOver", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property UtilsBackUp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("UtilsBackUp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property UtilsBackUp1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("UtilsBackUp1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property UtilsClearOver() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("UtilsClearOver", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property UtilsClearUp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("UtilsClearUp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property UtilsClearUp1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("UtilsClearUp1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property UtilsExternalOver() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("UtilsExternalOver", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property UtilsExternalUp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("UtilsExternalUp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property UtilsExternalUp1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("UtilsExternalUp1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property UtilsPDAOver() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("UtilsPDAOver", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property UtilsPDAUp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("UtilsPDAUp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property UtilsPDAUp1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("UtilsPDAUp1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property UtilsPhoneOver() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("UtilsPhoneOver", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property UtilsPhoneUp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("UtilsPhoneUp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property UtilsPhoneUp1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("UtilsPhoneUp1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
