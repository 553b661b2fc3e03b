Imports System.Runtime.CompilerServices

''' <summary>
''' The API calls as members of the component (NCDComponent1.WriteBytesAPI(UsingAPI, data)), handed
''' on to NCDLib.
''' </summary>
Public Module NCDComponentExtensions

    ''' <summary>
    ''' Both WriteBytesAPI overloads return NCDLib's Boolean result as is; because of ParamArray,
    ''' callers may list the bytes one by one or pass an existing array.
    ''' </summary>
    <Extension()>
    Public Function WriteBytesAPI(ByVal Component As NCD.NCDComponent, ByVal UsingAPI As Boolean, ByVal ParamArray data() As Byte) As Boolean
        Return NCDLib.WriteBytesAPI(Component, UsingAPI, data)
    End Function

    ''' <summary>
    ''' This overload lets callers pass Integer values or expressions without converting each to
    ''' Byte; the array goes to NCDLib unchanged.
    ''' </summary>
    <Extension()>
    Public Function WriteBytesAPI(ByVal Component As NCD.NCDComponent, ByVal UsingAPI As Boolean, ByVal ParamArray data() As Integer) As Boolean
        Return NCDLib.WriteBytesAPI(Component, UsingAPI, data)
    End Function

    <Extension()>
    Public Function ReadByteAPI(ByVal Component As NCD.NCDComponent, ByVal UsingAPI As Boolean) As Integer
        ' NCDLib's Integer result is returned unchanged, so the meaning of its values is set
        ' there.
        Return NCDLib.ReadByteAPI(Component, UsingAPI)
    End Function

End Module
