Option Strict On
Option Explicit On

Namespace My.Resources

  '''<summary>
  '''  A strongly-typed resource class, for looking up localized strings, etc.
  '''</summary>
  <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
  Friend Module Resources

    Private resourceMan As Global.System.Resources.ResourceManager

    Private resourceCulture As Global.System.Globalization.CultureInfo

    Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
      Get
        If Object.ReferenceEquals(resourceMan, Nothing) Then
          resourceMan = New Global.System.Resources.ResourceManager("DALRITRO.GaldalorData.Resources", GetType(Resources).Assembly)
        End If
        Return resourceMan
      End Get
    End Property

    '''<summary>
    '''  The workbook template ExportToExcel fills (Resources\xlsexport.xls).
    '''</summary>
    Friend ReadOnly Property xlsexport() As Byte()
      Get
        Return CType(ResourceManager.GetObject("xlsexport", resourceCulture), Byte())
      End Get
    End Property

  End Module

End Namespace
