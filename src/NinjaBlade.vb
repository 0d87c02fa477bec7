Option Compare Text
''' <summary>
''' Holds the open STFS content package, its input stream, a USB-origin flag, a base stat area, and
''' the stat name and value arrays.
''' </summary>
Public Class NinjaBlade

    Public FileFromUSB As Boolean
    Friend BaseStatArea As String
    Friend StatBytes() As Long
    Friend StatNames() As String
    Friend nbNinjaBladeCoinFile As PackageX.FileSystems.STFS.STFSContentPackage
    Friend ninjaBladeInputStream As System.IO.Stream
End Class
