Option Compare Text
Imports System.IO
Imports PackageX.FileSystems.STFS
Imports PackageX

Public Class AvatarColorChanger
#Region "Members"
    ''' <summary>
    ''' Unlike the Friend fields below, this is Public, so code outside the assembly can also set
    ''' it.
    ''' </summary>
    Public FileFromUSB As Boolean
    Friend _Path As String
    Friend _Filestream As Stream
    Friend _xzr As String
    Friend _mfp As STFSContentPackage
#End Region

#Region "Methods"
#End Region
End Class
