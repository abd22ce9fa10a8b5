'Plain splash screen shown by My.Application while frmLogin loads; frmLogin and frmImportLicenseFile close it.
Public NotInheritable Class frmSplashScreen

End Class
