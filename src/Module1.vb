''' <summary>
''' Holds shared state and helpers: two form-close images, an assembly info object, a loader for
''' bitmaps embedded in the executing assembly, and user32 declarations for sending non-client mouse
''' messages.
''' </summary>
Module Module1
    Public subFormCloseNormal, subFormCloseDown As Image
    Private Refl As System.Reflection.Assembly = System.Reflection.Assembly.GetExecutingAssembly
    Public ainfo As New MyclsAssemblyInfo
    Public Function GetImage(ByVal FileName As String) As Bitmap
        ' The resource name is the fixed prefix plus FileName, so "x.png" becomes
        ' "AdvancedSystemCleaner.x.png"; an unknown name yields Nothing and the Bitmap constructor
        ' fails.
        Return New Bitmap(Refl.GetManifestResourceStream("AdvancedSystemCleaner." & FileName))
    End Function

    ''' <summary>
    ''' When sent with wParam HTCAPTION, Windows treats the press as a click on the title bar.
    ''' </summary>
    Public Const WM_NCLBUTTONDOWN As Short = &HA1
    Public Const HTCAPTION As Short = 2

    Public Declare Function ReleaseCapture Lib "user32" () As Integer
    Public Declare Function SendMessage Lib "user32" Alias "SendMessageA" (ByVal hwnd As Integer, ByVal wMsg As Integer, ByVal wParam As Integer, ByRef lParam As Integer) As Integer
    Public blnRegistered As Boolean
End Module
