Module Globals

#Region "Registry key values"
    'Paths to storage location in register
    Friend Const REGISTRYPATH As String = "HKEY_CURRENT_USER\Software\Valdarel LLC.\AccuValve Insight"

    'These variables are used as accessor keys for registry values
    Friend Const PRODUCT_KEY As String = "Product Key"
    ''' <summary>
    ''' These are value names under REGISTRYPATH. Changing one makes any value already stored under
    ''' the old name invisible to the program.
    ''' </summary>
    Friend Const USER_KEY As String = "User Level"
    Friend Const VALID_KEY As String = "Valid Key"
    Friend Const INSTALL_KEY As String = "File Updater Installed"
#End Region

#Region "Class Names for determining what instance to open as"
    ''' <summary>
    ''' These names are also the prefixes of the HelpText keys. Renaming one without renaming its
    ''' keys breaks that form's help lookup.
    ''' </summary>
    Friend Const AVCCONVERTERFORM As String = "frmAVCConverter"
    Friend Const AVTCONVERTERFORM As String = "frmGARVIDEXConverter"

    Friend Const AVCUSERINFOFORM As String = "frmAVCUserInfo"
    Friend Const AVTUSERINFOFORM As String = "frmGARVIDEXUserInfo"

    Friend Const AVCVIEWERFORM As String = "frmAVCViewer"
    Friend Const AVTVIEWERFORM As String = "frmGARVIDEXViewer"

    Friend Const AVCINFOVIEWERFORM As String = "frmAVCInfoViewer"
    Friend Const AVTINFOVIEWERFORM As String = "frmGARVIDEXInfoViewer"

#End Region

#Region "file Path Globals"

    ''' <summary>
    ''' These paths start as empty strings rather than Nothing, so string calls on them before a
    ''' file is chosen do not throw.
    ''' </summary>
    Friend UserFilePath As String = ""
    Friend FactoryFilePath As String = ""
    Friend OutputFilePath As String = ""

#End Region

#Region "Miscellaneous Globals"
    Friend GARVIDEXFile As Boolean = False
    Friend AVCFile As Boolean = False
    Friend AnotherFile As Boolean = False
    Friend MainMenu As Boolean = False
#End Region

    ''' <summary>
    ''' This list lives for the whole run, so pages stay in it until it is cleared.
    ''' </summary>
    Friend pageList As New List(Of TabPage)     'Container for pages to print

    Friend printSelectedPages As Boolean = False  'Used for printing code to determine whether to select only certain pages.
    Friend progRestart As Boolean = False
    Friend CloneFile As Object = False
    Friend isCreatingCloneFile As Boolean = False

    'Globals for simplicity
    Friend avMode As Object = ""
End Module
