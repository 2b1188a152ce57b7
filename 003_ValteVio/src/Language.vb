<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0")>  _
Partial Public Class Language
    
    ''' <summary>
    ''' Holds the one ResourceManager used by every text property. It stays Nothing until
    ''' ResourceManager is first read and is never reset, so the base name and assembly fixed on
    ''' first use hold for the rest of the process.
    ''' </summary>
    Private Shared resourceMan As Global.System.Resources.ResourceManager
    
    ''' <summary>
    ''' The suppression keeps code analysis from reporting rule CA1811 on this constructor, which
    ''' nothing in the class calls. Because it is Friend, code in the same assembly can still create
    ''' an instance. No member needs one, since every field and property read here is Shared.
    ''' </summary>
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
    Friend Sub New()
        ' Only the base Object constructor runs. There is no instance state to set up, and the
        ' Shared resource manager is built on the first read of ResourceManager, not here.
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Hides this property from member lists in editors set to hide advanced members; it remains
    ''' fully callable.
    ''' </summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
        Get
            ' Creation is lazy and takes no lock. Two threads reading at the same moment may both
            ' build a manager, and the field keeps whichever write lands last. Both callers still
            ' get a manager for the same base name and assembly, so the texts they read are the
            ' same.
            If Object.ReferenceEquals(resourceMan, Nothing) Then
                ' The base name must equal the manifest name of the embedded neutral resources,
                ' which is the namespace followed by the resource file name. If either is renamed
                ' without changing this string, every text property below throws
                ' MissingManifestResourceException on first read instead of returning text.
                ' Resources for other languages are found through the assembly that defines
                ' Language, so satellite assemblies must belong to that assembly.
                Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("ValteVio.Language", GetType(Language).Assembly)
                ' The manager is complete in the local variable before it is stored, and storing a
                ' reference is atomic. A thread reading the field therefore sees either Nothing,
                ' which sends it down this creation path too, or a finished manager, never a
                ' partly built one.
                resourceMan = temp
            End If
            ' Once set, the same instance is returned on every later read, so the resource sets it
            ' has already loaded are reused rather than read again.
            Return resourceMan
        End Get
    End Property
    
    ''' <summary>
    ''' The value lives in a Shared field, so setting it changes the language for every caller and
    ''' every thread in the process at once. Setting it back to Nothing returns to following each
    ''' thread's CurrentUICulture.
    ''' </summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Shared Property Culture() As Global.System.Globalization.CultureInfo
        Get
            ' Gives Nothing until some caller sets Culture. Every text property passes this same
            ' value to GetString, and with Nothing the manager uses the UI culture of the thread
            ' doing the read, so two threads with different UI cultures can get different texts
            ' from one property.
            Return resourceCulture
        End Get
        Set
            ' Takes effect on the next property read. Strings already fetched keep the text of the
            ' culture that was in force when they were read.
            resourceCulture = value
        End Set
    End Property
    
    ''' <summary>
    ''' Every text property follows this pattern and caches nothing here: each read calls GetString
    ''' with its key and the current Culture. If the chosen culture has no entry for the key, lookup
    ''' falls back through parent cultures to the neutral resources. If the neutral resources lack
    ''' the key too, the result is Nothing rather than an exception, so callers that format or
    ''' measure the text must allow for Nothing.
    ''' </summary>
    Public Shared ReadOnly Property BRIGHT_CANCELEDBYUSER() As String
        Get
            ' The key is matched exactly against the resource entry names, case included, since
            ' the manager is left with its default case-sensitive lookup. In each property the key
            ' is the same text as the property name, so renaming the property alone leaves lookup
            ' intact. Changing a key string needs the same change in the resource file for every
            ' language, or the property returns Nothing or only the neutral text.
            Return ResourceManager.GetString("BRIGHT_CANCELEDBYUSER", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' The three CONNECTIONFAILED properties read three separate keys, so a language can translate
    ''' one of them and leave another to fall back to the neutral text; nothing here ties the three
    ''' together.
    ''' </summary>
    Public Shared ReadOnly Property BRIGHT_CONNECTIONFAILED_INTERNET() As String
        Get
            ' Every property reaches the manager through the ResourceManager property, so
            ' whichever text is read first in the process, this one or any other, is the read that
            ' creates the shared manager.
            Return ResourceManager.GetString("BRIGHT_CONNECTIONFAILED_INTERNET", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' Visual Basic matches member names without regard to case, so code written as
    ''' Language.bright_connectionfailed_name still binds to this property, while the key string
    ''' inside is still compared with its exact case.
    ''' </summary>
    Public Shared ReadOnly Property BRIGHT_CONNECTIONFAILED_NAME() As String
        Get
            Return ResourceManager.GetString("BRIGHT_CONNECTIONFAILED_NAME", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_CONNECTIONFAILED_UNKNOWN() As String
        Get
            ' Each read repeats the lookup. The manager searches the resource set cached for the
            ' chosen culture, then, while the key is not found, the set of each parent culture in
            ' turn.
            Return ResourceManager.GetString("BRIGHT_CONNECTIONFAILED_UNKNOWN", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' The text comes back exactly as stored in the entry, so any line breaks or spacing in a long
    ''' text are set in the resource file of each language; this property neither wraps nor trims
    ''' it.
    ''' </summary>
    Public Shared ReadOnly Property BRIGHT_DISCLAIMER() As String
        Get
            ' If an entry under this key exists but holds an object that is not a string,
            ' GetString throws InvalidOperationException instead of returning Nothing.
            Return ResourceManager.GetString("BRIGHT_DISCLAIMER", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_EMAIL_CONNECTING() As String
        Get
            ' Setting Culture to CultureInfo.InvariantCulture makes this and every other read
            ' return the neutral text directly, without looking in any satellite assembly.
            Return ResourceManager.GetString("BRIGHT_EMAIL_CONNECTING", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_GUI_CANCEL() As String
        Get
            ' No escaping or access-key handling happens here, so any marker a button or menu
            ' needs, such as an ampersand, must be written into the entry of each language.
            Return ResourceManager.GetString("BRIGHT_GUI_CANCEL", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_GUI_CLOSE() As String
        Get
            Return ResourceManager.GetString("BRIGHT_GUI_CLOSE", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' This key must be spelled exactly like the resource entry. Changing its letters here without
    ''' changing the entry makes the property return Nothing.
    ''' </summary>
    Public Shared ReadOnly Property BRIGHT_GUI_NOADMINISTRATORRGIHTS() As String
        Get
            Return ResourceManager.GetString("BRIGHT_GUI_NOADMINISTRATORRGIHTS", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_GUI_WAITWHILECANCELING() As String
        Get
            Return ResourceManager.GetString("BRIGHT_GUI_WAITWHILECANCELING", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_GUI_WAITWHILECLOSING() As String
        Get
            Return ResourceManager.GetString("BRIGHT_GUI_WAITWHILECLOSING", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_GUI_WAITWHILESTARTINGUP() As String
        Get
            ' A read during startup works before any window exists, since the lookup needs only
            ' the assembly that defines Language and a culture.
            Return ResourceManager.GetString("BRIGHT_GUI_WAITWHILESTARTINGUP", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_LICENCE_GETPHONECODE() As String
        Get
            ' The manager keeps a loaded resource set for each culture it has been asked for.
            ' Because the manager is never released, switching Culture among several languages
            ' keeps all of their sets in memory for the life of the process.
            Return ResourceManager.GetString("BRIGHT_LICENCE_GETPHONECODE", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_LICENCE_PHONECODE_CONTACT() As String
        Get
            Return ResourceManager.GetString("BRIGHT_LICENCE_PHONECODE_CONTACT", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_LICENCE_SETPHONECODE() As String
        Get
            Return ResourceManager.GetString("BRIGHT_LICENCE_SETPHONECODE", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_LICENCE_SETPHONECODE_FAILED() As String
        Get
            ' The FAILED and OK outcomes each have their own key beside
            ' BRIGHT_LICENCE_SETPHONECODE. Code that reports the outcome picks which property to
            ' read, and this class makes no choice between them.
            Return ResourceManager.GetString("BRIGHT_LICENCE_SETPHONECODE_FAILED", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_LICENCE_SETPHONECODE_OK() As String
        Get
            ' For example, with Culture set to nl-BE the lookup tries the nl-BE resources, then
            ' nl, then the neutral ones, and returns the first entry found for this key.
            Return ResourceManager.GetString("BRIGHT_LICENCE_SETPHONECODE_OK", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_MAIL_ERRORBUILDINGCONNECTION() As String
        Get
            Return ResourceManager.GetString("BRIGHT_MAIL_ERRORBUILDINGCONNECTION", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_MAIL_ERRORREADINGATTACHMENT() As String
        Get
            Return ResourceManager.GetString("BRIGHT_MAIL_ERRORREADINGATTACHMENT", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_MAIL_ERRORSENDINGMESSAGE() As String
        Get
            Return ResourceManager.GetString("BRIGHT_MAIL_ERRORSENDINGMESSAGE", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_MAIL_MESSAGESEND() As String
        Get
            ' Culture is read once per call, so if another thread changes it between two reads,
            ' two texts placed in the same message can come back in different languages.
            Return ResourceManager.GetString("BRIGHT_MAIL_MESSAGESEND", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_MAIL_MESSAGESENDING() As String
        Get
            Return ResourceManager.GetString("BRIGHT_MAIL_MESSAGESENDING", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_MAIL_READINGATTACHMENT() As String
        Get
            Return ResourceManager.GetString("BRIGHT_MAIL_READINGATTACHMENT", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_NET_ABOUT() As String
        Get
            ' Code that calls ResourceManager.GetString itself with a key must pass
            ' Language.Culture to get what these properties return. Leaving the culture out uses
            ' the thread's UI culture even when Culture is set.
            Return ResourceManager.GetString("BRIGHT_NET_ABOUT", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_NET_ADDRESS() As String
        Get
            Return ResourceManager.GetString("BRIGHT_NET_ADDRESS", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_NET_AGENT() As String
        Get
            Return ResourceManager.GetString("BRIGHT_NET_AGENT", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_NET_AGENTDESCRIPTION() As String
        Get
            Return ResourceManager.GetString("BRIGHT_NET_AGENTDESCRIPTION", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_NET_BACKUPFILES() As String
        Get
            Return ResourceManager.GetString("BRIGHT_NET_BACKUPFILES", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' This is a separate entry from BRIGHT_GUI_CANCEL, as BRIGHT_NET_CLOSE is from
    ''' BRIGHT_GUI_CLOSE. Their translations can differ, and editing one entry leaves the other
    ''' unchanged.
    ''' </summary>
    Public Shared ReadOnly Property BRIGHT_NET_CANCEL() As String
        Get
            Return ResourceManager.GetString("BRIGHT_NET_CANCEL", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_NET_CHECKINGHTTPSERVICES() As String
        Get
            Return ResourceManager.GetString("BRIGHT_NET_CHECKINGHTTPSERVICES", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' An entry that exists with an empty value counts as a match. GetString returns an empty
    ''' string for it, not Nothing, and does not go on to the parent culture's text.
    ''' </summary>
    Public Shared ReadOnly Property BRIGHT_NET_CLEAR() As String
        Get
            Return ResourceManager.GetString("BRIGHT_NET_CLEAR", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_NET_CLOSE() As String
        Get
            Return ResourceManager.GetString("BRIGHT_NET_CLOSE", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_NET_CONNECT() As String
        Get
            Return ResourceManager.GetString("BRIGHT_NET_CONNECT", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_NET_CONNECTINGTOCRADLEWIFI() As String
        Get
            ' BRIGHT_NET_CONNECTINGTOCRADLEWIFI and COMMUNICATION_CHECKING_WIFI are unrelated
            ' entries, so changing the wording of one in a language file leaves the other as it
            ' was.
            Return ResourceManager.GetString("BRIGHT_NET_CONNECTINGTOCRADLEWIFI", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_NET_CONNECTINGTONETWORK() As String
        Get
            Return ResourceManager.GetString("BRIGHT_NET_CONNECTINGTONETWORK", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_NET_CONNECTINGTOSERVER() As String
        Get
            Return ResourceManager.GetString("BRIGHT_NET_CONNECTINGTOSERVER", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_NET_CONNECTINGTOSERVICE() As String
        Get
            Return ResourceManager.GetString("BRIGHT_NET_CONNECTINGTOSERVICE", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_NET_CONNECTIONLOST() As String
        Get
            Return ResourceManager.GetString("BRIGHT_NET_CONNECTIONLOST", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_NET_DIRECTORIES() As String
        Get
            Return ResourceManager.GetString("BRIGHT_NET_DIRECTORIES", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_NET_DOWNLOADDIRECTORY() As String
        Get
            Return ResourceManager.GetString("BRIGHT_NET_DOWNLOADDIRECTORY", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_NET_DOWNLOADDIRECTORY_DESCRIPTION() As String
        Get
            ' Each _DESCRIPTION key is looked up separately from its shorter companion. A language
            ' file can hold one without the other, and the missing one falls back or returns
            ' Nothing on its own.
            Return ResourceManager.GetString("BRIGHT_NET_DOWNLOADDIRECTORY_DESCRIPTION", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_NET_DOWNLOADINGFILES() As String
        Get
            Return ResourceManager.GetString("BRIGHT_NET_DOWNLOADINGFILES", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_NET_DOWNLOADREQUEST() As String
        Get
            Return ResourceManager.GetString("BRIGHT_NET_DOWNLOADREQUEST", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_NET_ERROR() As String
        Get
            ' BRIGHT_NET_ERROR is a whole key, not a prefix. The lookup never combines it with the
            ' longer BRIGHT_NET_ERROR keys, each of which needs its own entry.
            Return ResourceManager.GetString("BRIGHT_NET_ERROR", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_NET_ERRORCHANGINGPORTNUMBER() As String
        Get
            ' BRIGHT_NET_ERRORCHANGINGPORTNUMBER and BRIGHT_NET_INVALIDPORTNUMBER are separate
            ' entries, so which message appears depends only on which property the calling code
            ' reads.
            Return ResourceManager.GetString("BRIGHT_NET_ERRORCHANGINGPORTNUMBER", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_NET_ERRORCONNECTINGTOABOUT() As String
        Get
            Return ResourceManager.GetString("BRIGHT_NET_ERRORCONNECTINGTOABOUT", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_NET_ERRORCONNECTINGTOMONITOR() As String
        Get
            Return ResourceManager.GetString("BRIGHT_NET_ERRORCONNECTINGTOMONITOR", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_NET_ERRORCONNECTINGTOSERVER() As String
        Get
            Return ResourceManager.GetString("BRIGHT_NET_ERRORCONNECTINGTOSERVER", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_NET_ERRORCONNECTINGTOSERVICE() As String
        Get
            Return ResourceManager.GetString("BRIGHT_NET_ERRORCONNECTINGTOSERVICE", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_NET_ERRORCONNECTINGTOSETUP() As String
        Get
            Return ResourceManager.GetString("BRIGHT_NET_ERRORCONNECTINGTOSETUP", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_NET_ERROREXECUTINGCOMMAND() As String
        Get
            Return ResourceManager.GetString("BRIGHT_NET_ERROREXECUTINGCOMMAND", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_NET_ERRORLOADINGSETTINGS() As String
        Get
            Return ResourceManager.GetString("BRIGHT_NET_ERRORLOADINGSETTINGS", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_NET_ERRORONNOTIFY() As String
        Get
            Return ResourceManager.GetString("BRIGHT_NET_ERRORONNOTIFY", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_NET_ERRORPARAMETERSEXPECTED() As String
        Get
            Return ResourceManager.GetString("BRIGHT_NET_ERRORPARAMETERSEXPECTED", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_NET_ERRORPORTALREADYINUSE() As String
        Get
            Return ResourceManager.GetString("BRIGHT_NET_ERRORPORTALREADYINUSE", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_NET_ERRORREADINGFILE() As String
        Get
            Return ResourceManager.GetString("BRIGHT_NET_ERRORREADINGFILE", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_NET_ERRORRECONNECTINGTOSETUP() As String
        Get
            ' This key differs from BRIGHT_NET_ERRORCONNECTINGTOSETUP by two letters. Since the
            ' manager compares keys exactly, the two are unrelated entries that must each exist in
            ' the resources.
            Return ResourceManager.GetString("BRIGHT_NET_ERRORRECONNECTINGTOSETUP", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_NET_ERRORSAVINGSETTINGS() As String
        Get
            Return ResourceManager.GetString("BRIGHT_NET_ERRORSAVINGSETTINGS", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_NET_ERRORSETTINGDOWNLOADDIRECTORY() As String
        Get
            Return ResourceManager.GetString("BRIGHT_NET_ERRORSETTINGDOWNLOADDIRECTORY", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_NET_ERRORSETTINGUPLOADDIRECTORY() As String
        Get
            Return ResourceManager.GetString("BRIGHT_NET_ERRORSETTINGUPLOADDIRECTORY", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_NET_ERRORSTARTING() As String
        Get
            Return ResourceManager.GetString("BRIGHT_NET_ERRORSTARTING", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_NET_ERRORSTARTINGSERVICE() As String
        Get
            Return ResourceManager.GetString("BRIGHT_NET_ERRORSTARTINGSERVICE", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_NET_ERRORSTOPPING() As String
        Get
            Return ResourceManager.GetString("BRIGHT_NET_ERRORSTOPPING", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_NET_ERRORSTOPPINGSERVICE() As String
        Get
            Return ResourceManager.GetString("BRIGHT_NET_ERRORSTOPPINGSERVICE", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_NET_ERRORUNREGESTERINGMONITOR() As String
        Get
            ' A key that matches no entry causes no error at compile time or at run time. The only
            ' sign is a Nothing result, so a change to this string shows up only when the property
            ' is read.
            Return ResourceManager.GetString("BRIGHT_NET_ERRORUNREGESTERINGMONITOR", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_NET_FILECHECKREQUEST() As String
        Get
            Return ResourceManager.GetString("BRIGHT_NET_FILECHECKREQUEST", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_NET_FILELISTREQUEST() As String
        Get
            Return ResourceManager.GetString("BRIGHT_NET_FILELISTREQUEST", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_NET_FILES() As String
        Get
            Return ResourceManager.GetString("BRIGHT_NET_FILES", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_NET_FINALIZING() As String
        Get
            Return ResourceManager.GetString("BRIGHT_NET_FINALIZING", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_NET_HOST() As String
        Get
            Return ResourceManager.GetString("BRIGHT_NET_HOST", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_NET_HOSTING() As String
        Get
            Return ResourceManager.GetString("BRIGHT_NET_HOSTING", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_NET_HTTPSERVICEUNAVAILBLE() As String
        Get
            Return ResourceManager.GetString("BRIGHT_NET_HTTPSERVICEUNAVAILBLE", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_NET_INITIALIZING() As String
        Get
            Return ResourceManager.GetString("BRIGHT_NET_INITIALIZING", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_NET_INVALIDPORTNUMBER() As String
        Get
            Return ResourceManager.GetString("BRIGHT_NET_INVALIDPORTNUMBER", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_NET_LOADINGMENU() As String
        Get
            Return ResourceManager.GetString("BRIGHT_NET_LOADINGMENU", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_NET_LOGIN() As String
        Get
            Return ResourceManager.GetString("BRIGHT_NET_LOGIN", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_NET_MENU() As String
        Get
            Return ResourceManager.GetString("BRIGHT_NET_MENU", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_NET_MONITOR() As String
        Get
            Return ResourceManager.GetString("BRIGHT_NET_MONITOR", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_NET_MONITORDESCRIPTION() As String
        Get
            Return ResourceManager.GetString("BRIGHT_NET_MONITORDESCRIPTION", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_NET_MONITORING() As String
        Get
            Return ResourceManager.GetString("BRIGHT_NET_MONITORING", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_NET_OK() As String
        Get
            ' The property has no setter, so what it returns can change only through the resource
            ' entries or through Culture.
            Return ResourceManager.GetString("BRIGHT_NET_OK", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_NET_OPTIONS() As String
        Get
            Return ResourceManager.GetString("BRIGHT_NET_OPTIONS", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_NET_PORT() As String
        Get
            Return ResourceManager.GetString("BRIGHT_NET_PORT", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_NET_PORTNUMBER() As String
        Get
            Return ResourceManager.GetString("BRIGHT_NET_PORTNUMBER", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_NET_PORTNUMBER_DESCRIPTION() As String
        Get
            Return ResourceManager.GetString("BRIGHT_NET_PORTNUMBER_DESCRIPTION", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' If callers pass this text to String.Format, every language's entry must hold placeholders
    ''' that the supplied arguments can fill. A placeholder index beyond the arguments makes Format
    ''' throw FormatException.
    ''' </summary>
    Public Shared ReadOnly Property BRIGHT_NET_RESULTIS() As String
        Get
            ' When the key is missing everywhere the result is Nothing. Joining Nothing with &
            ' yields just the other operand, whereas calling a method on it, such as Length or
            ' Replace, throws NullReferenceException.
            Return ResourceManager.GetString("BRIGHT_NET_RESULTIS", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_NET_SAVE() As String
        Get
            Return ResourceManager.GetString("BRIGHT_NET_SAVE", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_NET_SERVICESTARTED() As String
        Get
            Return ResourceManager.GetString("BRIGHT_NET_SERVICESTARTED", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_NET_SERVICESTOPED() As String
        Get
            Return ResourceManager.GetString("BRIGHT_NET_SERVICESTOPED", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_NET_SETTINGSSAVED() As String
        Get
            Return ResourceManager.GetString("BRIGHT_NET_SETTINGSSAVED", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_NET_SSLCOMPATIBILITY() As String
        Get
            Return ResourceManager.GetString("BRIGHT_NET_SSLCOMPATIBILITY", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_NET_TESTING_ITEM() As String
        Get
            Return ResourceManager.GetString("BRIGHT_NET_TESTING_ITEM", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_NET_TITLE() As String
        Get
            ' The value is fetched at run time, so it cannot stand where Visual Basic needs a
            ' constant, such as a Const declaration or an attribute argument.
            Return ResourceManager.GetString("BRIGHT_NET_TITLE", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_NET_UNKNOWN() As String
        Get
            Return ResourceManager.GetString("BRIGHT_NET_UNKNOWN", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_NET_UPLOADDIRECTORY() As String
        Get
            Return ResourceManager.GetString("BRIGHT_NET_UPLOADDIRECTORY", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_NET_UPLOADDIRECTORY_DESCRIPTION() As String
        Get
            Return ResourceManager.GetString("BRIGHT_NET_UPLOADDIRECTORY_DESCRIPTION", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_NET_UPLOADEQUEST() As String
        Get
            Return ResourceManager.GetString("BRIGHT_NET_UPLOADEQUEST", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_NET_UPLOADINGFILES() As String
        Get
            Return ResourceManager.GetString("BRIGHT_NET_UPLOADINGFILES", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_NET_WAITINGFORFILES() As String
        Get
            Return ResourceManager.GetString("BRIGHT_NET_WAITINGFORFILES", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_NUMBEROFANIMALS_BIRTH() As String
        Get
            Return ResourceManager.GetString("BRIGHT_NUMBEROFANIMALS_BIRTH", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_NUMBEROFANIMALS_CHECKED() As String
        Get
            Return ResourceManager.GetString("BRIGHT_NUMBEROFANIMALS_CHECKED", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' Culture only selects which text comes back. It does not change how dates or numbers are
    ''' formatted; that still follows the thread's CurrentCulture when a date is joined to this
    ''' text.
    ''' </summary>
    Public Shared ReadOnly Property BRIGHT_NUMBEROFANIMALS_ENDDATE() As String
        Get
            Return ResourceManager.GetString("BRIGHT_NUMBEROFANIMALS_ENDDATE", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_NUMBEROFANIMALS_WITHOUTARRIVAL() As String
        Get
            Return ResourceManager.GetString("BRIGHT_NUMBEROFANIMALS_WITHOUTARRIVAL", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_NUMBEROFANIMALS_WITHOUTBIRTH() As String
        Get
            Return ResourceManager.GetString("BRIGHT_NUMBEROFANIMALS_WITHOUTBIRTH", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' This is a separate entry from BRIGHT_NET_ERRORREADINGFILE. Each one must be translated and
    ''' kept in every language on its own.
    ''' </summary>
    Public Shared ReadOnly Property BRIGHT_PRINT_ERRORREADINGFILE() As String
        Get
            Return ResourceManager.GetString("BRIGHT_PRINT_ERRORREADINGFILE", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_PRINT_ERRORWHILEPRINTING() As String
        Get
            Return ResourceManager.GetString("BRIGHT_PRINT_ERRORWHILEPRINTING", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_PRINT_ERRORWHILEPRINTING_PAGE() As String
        Get
            ' If a page number is inserted with String.Format, each language may put the
            ' placeholder anywhere in its sentence but must keep its index. With the index absent
            ' the number is dropped, and with an index beyond the arguments Format throws
            ' FormatException.
            Return ResourceManager.GetString("BRIGHT_PRINT_ERRORWHILEPRINTING_PAGE", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_PRINT_FINISHEDPRINTING() As String
        Get
            Return ResourceManager.GetString("BRIGHT_PRINT_FINISHEDPRINTING", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_PRINT_INITIALIZING() As String
        Get
            ' BRIGHT_PRINT_INITIALIZING and BRIGHT_NET_INITIALIZING are distinct keys, so the two
            ' can read differently, and each must be kept in every language.
            Return ResourceManager.GetString("BRIGHT_PRINT_INITIALIZING", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_PRINT_PRINTINGDOCUMENT() As String
        Get
            Return ResourceManager.GetString("BRIGHT_PRINT_PRINTINGDOCUMENT", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_PRINT_PRINTINGPAGE() As String
        Get
            Return ResourceManager.GetString("BRIGHT_PRINT_PRINTINGPAGE", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_PRINT_TITLE() As String
        Get
            Return ResourceManager.GetString("BRIGHT_PRINT_TITLE", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_REPORT_BUILDING() As String
        Get
            Return ResourceManager.GetString("BRIGHT_REPORT_BUILDING", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_REPORT_CREATING() As String
        Get
            ' BRIGHT_REPORT_CREATING and BRIGHT_REPORT_BUILDING are looked up independently, so a
            ' language lacking one still returns its own text for the other.
            Return ResourceManager.GetString("BRIGHT_REPORT_CREATING", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_REPORT_ERRORBUILDINGREPORT() As String
        Get
            Return ResourceManager.GetString("BRIGHT_REPORT_ERRORBUILDINGREPORT", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_REPORT_ERRORREADINGINPUTFILES() As String
        Get
            Return ResourceManager.GetString("BRIGHT_REPORT_ERRORREADINGINPUTFILES", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_REPORT_ERRORSAVINGREPORT() As String
        Get
            Return ResourceManager.GetString("BRIGHT_REPORT_ERRORSAVINGREPORT", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_REPORT_FINISHED() As String
        Get
            Return ResourceManager.GetString("BRIGHT_REPORT_FINISHED", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_REPORT_READINGCUSTUMORSANDSCANS() As String
        Get
            Return ResourceManager.GetString("BRIGHT_REPORT_READINGCUSTUMORSANDSCANS", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property BRIGHT_REPORT_SAVING() As String
        Get
            Return ResourceManager.GetString("BRIGHT_REPORT_SAVING", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' The COMMUNICATION_ACTION texts are read through the same manager and Culture as every other
    ''' text here, so their value changes with the chosen language like the rest.
    ''' </summary>
    Public Shared ReadOnly Property COMMUNICATION_ACTION_AGENTGETABOUT() As String
        Get
            Return ResourceManager.GetString("COMMUNICATION_ACTION_AGENTGETABOUT", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property COMMUNICATION_ACTION_AGENTGETCLIENTS() As String
        Get
            ' These texts follow Culture like every other text here. If one is compared with text
            ' produced by another process, both sides must resolve it in the same culture for the
            ' strings to be equal.
            Return ResourceManager.GetString("COMMUNICATION_ACTION_AGENTGETCLIENTS", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property COMMUNICATION_ACTION_AGENTGETREQUESTS() As String
        Get
            Return ResourceManager.GetString("COMMUNICATION_ACTION_AGENTGETREQUESTS", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property COMMUNICATION_ACTION_AGENTGETSETTINGS() As String
        Get
            Return ResourceManager.GetString("COMMUNICATION_ACTION_AGENTGETSETTINGS", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property COMMUNICATION_ACTION_AGENTSAVESETTINGS() As String
        Get
            Return ResourceManager.GetString("COMMUNICATION_ACTION_AGENTSAVESETTINGS", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property COMMUNICATION_ACTION_FILEINFO() As String
        Get
            Return ResourceManager.GetString("COMMUNICATION_ACTION_FILEINFO", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property COMMUNICATION_ACTION_FILELIST() As String
        Get
            Return ResourceManager.GetString("COMMUNICATION_ACTION_FILELIST", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property COMMUNICATION_ACTION_FILETOCLIENT() As String
        Get
            Return ResourceManager.GetString("COMMUNICATION_ACTION_FILETOCLIENT", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property COMMUNICATION_ACTION_FILETOSERVER() As String
        Get
            Return ResourceManager.GetString("COMMUNICATION_ACTION_FILETOSERVER", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property COMMUNICATION_ACTION_SESSIONCLOSE() As String
        Get
            Return ResourceManager.GetString("COMMUNICATION_ACTION_SESSIONCLOSE", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property COMMUNICATION_ACTION_SESSIONOPEN() As String
        Get
            Return ResourceManager.GetString("COMMUNICATION_ACTION_SESSIONOPEN", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property COMMUNICATION_CHECKING_INTERNET() As String
        Get
            ' The CHECKING, OK and FAILED families have one key per check and are not linked in
            ' this class. A new check needs a new entry and property in each family it reports
            ' through.
            Return ResourceManager.GetString("COMMUNICATION_CHECKING_INTERNET", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property COMMUNICATION_CHECKING_NETWORK() As String
        Get
            Return ResourceManager.GetString("COMMUNICATION_CHECKING_NETWORK", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property COMMUNICATION_CHECKING_SERVER() As String
        Get
            Return ResourceManager.GetString("COMMUNICATION_CHECKING_SERVER", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property COMMUNICATION_CHECKING_SERVICE() As String
        Get
            Return ResourceManager.GetString("COMMUNICATION_CHECKING_SERVICE", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property COMMUNICATION_CHECKING_WIFI() As String
        Get
            Return ResourceManager.GetString("COMMUNICATION_CHECKING_WIFI", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property COMMUNICATION_COLLECTDATA() As String
        Get
            Return ResourceManager.GetString("COMMUNICATION_COLLECTDATA", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property COMMUNICATION_CONNECTTOSERVER() As String
        Get
            Return ResourceManager.GetString("COMMUNICATION_CONNECTTOSERVER", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property COMMUNICATION_FAILED_CLEANINGUP() As String
        Get
            Return ResourceManager.GetString("COMMUNICATION_FAILED_CLEANINGUP", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property COMMUNICATION_FAILED_CONNECTINGTOSERVER() As String
        Get
            Return ResourceManager.GetString("COMMUNICATION_FAILED_CONNECTINGTOSERVER", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property COMMUNICATION_FAILED_DISCONNECTING() As String
        Get
            Return ResourceManager.GetString("COMMUNICATION_FAILED_DISCONNECTING", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property COMMUNICATION_FAILED_FIREWALLNOTFOUND() As String
        Get
            ' COMMUNICATION_FAILED_FIREWALLNOTFOUND and COMMUNICATION_FAILED_FIREWALLPORTBLOCKED
            ' share a prefix only in their names; the manager treats them as two unrelated keys.
            Return ResourceManager.GetString("COMMUNICATION_FAILED_FIREWALLNOTFOUND", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property COMMUNICATION_FAILED_FIREWALLPORTBLOCKED() As String
        Get
            Return ResourceManager.GetString("COMMUNICATION_FAILED_FIREWALLPORTBLOCKED", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property COMMUNICATION_FAILED_NODATAAVAILABLE() As String
        Get
            Return ResourceManager.GetString("COMMUNICATION_FAILED_NODATAAVAILABLE", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property COMMUNICATION_FAILED_NOINTERNETAVAILABLE() As String
        Get
            Return ResourceManager.GetString("COMMUNICATION_FAILED_NOINTERNETAVAILABLE", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property COMMUNICATION_FAILED_NONETWORKCONNECTION() As String
        Get
            Return ResourceManager.GetString("COMMUNICATION_FAILED_NONETWORKCONNECTION", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property COMMUNICATION_FAILED_NOWIFICONNECTION() As String
        Get
            Return ResourceManager.GetString("COMMUNICATION_FAILED_NOWIFICONNECTION", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property COMMUNICATION_FAILED_SENDING() As String
        Get
            Return ResourceManager.GetString("COMMUNICATION_FAILED_SENDING", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property COMMUNICATION_FAILED_SERVERNOTAVAILABLE() As String
        Get
            Return ResourceManager.GetString("COMMUNICATION_FAILED_SERVERNOTAVAILABLE", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property COMMUNICATION_FAILED_SERVICENOTAVAILABLE() As String
        Get
            Return ResourceManager.GetString("COMMUNICATION_FAILED_SERVICENOTAVAILABLE", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property COMMUNICATION_FAILED_SERVICENOTFOUND() As String
        Get
            ' The caller alone decides which of the SERVICENOTAVAILABLE, SERVICENOTFOUND and
            ' SERVICENOTRUNNING texts is shown. All three are looked up the same way, and none
            ' falls back to another.
            Return ResourceManager.GetString("COMMUNICATION_FAILED_SERVICENOTFOUND", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property COMMUNICATION_FAILED_SERVICENOTRUNNING() As String
        Get
            Return ResourceManager.GetString("COMMUNICATION_FAILED_SERVICENOTRUNNING", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' This is a separate entry from BRIGHT_NET_HOSTING, so the two texts can differ per language.
    ''' </summary>
    Public Shared ReadOnly Property COMMUNICATION_HOSTING() As String
        Get
            Return ResourceManager.GetString("COMMUNICATION_HOSTING", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property COMMUNICATION_INVALID_SERVERADDRESS() As String
        Get
            ' The key is a string literal, so GetString never receives Nothing as the key here;
            ' the culture argument is the only input that can vary between calls.
            Return ResourceManager.GetString("COMMUNICATION_INVALID_SERVERADDRESS", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property COMMUNICATION_OK_FIREWALL() As String
        Get
            Return ResourceManager.GetString("COMMUNICATION_OK_FIREWALL", resourceCulture)
        End Get
    End Property
    
    Public Shared ReadOnly Property COMMUNICATION_OK_INTERNET() As String
        Get
            ' This is the last text property. An entry added to the resource file gets no property
            ' here until one is written in the same pattern, though code can still read it through
            ' ResourceManager.GetString with its exact key.
            Return ResourceManager.GetString("COMMUNICATION_OK_INTERNET", resourceCulture)
        End Get
    End Property
End Class
