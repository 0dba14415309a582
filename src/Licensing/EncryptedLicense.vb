Imports System.ComponentModel
Namespace Licensing
''' <summary>
''' An immutable licence record: the constructor stores a key, a version number and a product name,
''' and the read-only properties return them unchanged. LicenseKey overrides the property of
''' System.ComponentModel.License, so code holding it as a plain License still sees the stored key.
''' EncryptedLicenseProvider.GetLicense returns these objects.
''' </summary>
Class EncryptedLicense
    Inherits License

    Private licenseKeyValue As String
    Private versionValue As Integer
    Private productNameValue As String

    Public Sub New(ByVal keyValue As String, ByVal versionNumber As Integer, ByVal productNameText As String)
        Me.licenseKeyValue = keyValue
        Me.versionValue = versionNumber
        Me.productNameValue = productNameText
    End Sub

    Public Overrides ReadOnly Property LicenseKey() As String
        Get
            Return Me.licenseKeyValue
        End Get
    End Property

    Public ReadOnly Property Version() As Integer
        Get
            Return versionValue
        End Get
    End Property
    Public ReadOnly Property ProductName() As String
        Get
            Return productNameValue
        End Get
    End Property
    ''' <summary>
    ''' Holds only strings and an integer, so there is nothing to release.
    ''' </summary>
    Public Overrides Sub Dispose()
    End Sub

End Class

End Namespace
