Option Compare Text

''' <summary>
''' Partial form class; its designer half supplies the drive list view, plus refresh, open and
''' options buttons.
''' </summary>
Public Class DeviceSelectorX

    ''' <summary>
    ''' Public, so code outside the form can read or set it.
    ''' </summary>
    Public LoadDrive As PackageX.PackageXX.USB.Drive
    Public DriveName As String
    Friend lvwColumnSorter As Boolean
End Class
