' Keeps these settings as XML in a file named by ConfigFilename, a relative path resolved against
' the current working directory. Load starts from the field defaults and replaces them with the
' file's contents when it exists; Save writes every public field back.
Imports System.IO
Imports System.Xml.Serialization

Public Class NcdBaseConfig
    Public Const ConfigFilename As String = "NCDBaseConfig.xml"
    Shared Function Load() As NcdBaseConfig
        Dim cfg As NcdBaseConfig
        Dim x As XmlSerializer

        'Defaults
        cfg = New NcdBaseConfig()

        ' When the file is absent, the defaults are returned and no file is created.
        If File.Exists(ConfigFilename) Then
            x = New XmlSerializer(GetType(NcdBaseConfig))
            Using fs As New FileStream(ConfigFilename, FileMode.Open)
                ' Fields missing from the XML keep their initializer values, because the
                ' serializer builds a new object first.
                cfg = x.Deserialize(fs)
            End Using
        End If

        Return cfg
    End Function
    Sub Save()
        ' The StreamWriter overwrites any existing file.
        Dim s As New StreamWriter(ConfigFilename)
        Dim x As New XmlSerializer(GetType(NcdBaseConfig))
        x.Serialize(s, Me)
        s.Close()
    End Sub

    ''' <summary>
    ''' These public fields are what XmlSerializer saves, each as an element named after its field.
    ''' </summary>
    Public IxbeLioLoadLastSchedule As Boolean = False
    Public DeviceFilePath As String = "DefaultDeviceConfig.R1"
    Public ProXRFilePath As String = "DefaultProXRConfig.R2"
    Public IxbelioFilePath As String = "DefaultIxbelioConfig.R3"
    Public ReactorFilePath As String = "DefaultReactorConfig.R45"
    Public RemoteAccessFilePath As String = "DefaultRemoteAccessConfig.R6"
    Public AllConfigPath As String = "DefaultAllConfig.RA"
End Class
