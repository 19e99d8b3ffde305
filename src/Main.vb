''' <summary>
''' Holds program-wide state shared by the other modules: paths built from the working and temp
''' directories, launch coordinates, and the network flag that chkNetwork sets.
''' </summary>
Module Main
    ' インストール済みflag
    Public pInstallFN As String
    ' Inetrent過失かどうかflag
    Public successF As Boolean = False
    ' 現在ディレクトリパスを取得
    Public pCurrentDir As String = System.IO.Directory.GetCurrentDirectory
    ' 一時ディレクトリパスを取得
    Public pTempDir As String = System.IO.Path.GetTempPath
    ' QK起動X軸
    Public pLocationX As Integer = 200
    ' QK起動Y軸
    Public pLocationY As Integer = 100
    ' インターネット接続可能FLg
    Public pNetwork As Boolean = False

    Public pDownInstallFN As String = "https://www.vendor.example/bin/setup.exe"

    ''' <summary>
    ''' Built once, when the module is initialized, so later changes to the working directory do not
    ''' affect it.
    ''' </summary>
    Public pLocalInstallFN As String = pCurrentDir + "\bin\setup.exe"

    Public pInstallFilesexeFn As String = pCurrentDir + "\data\install_files.exe"
End Module
