Option Strict On
Option Explicit On

Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("obdelia.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        Friend ReadOnly Property module_background() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("module_background", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property close_loop() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("close_loop", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property central_unit() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("central_unit", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CU_MS_1A() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("CU_MS_1A", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CU_MS_1C() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("CU_MS_1C", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CU_MS_2A() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("CU_MS_2A", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CU_MS_2C() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("CU_MS_2C", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CU_MS_4A() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("CU_MS_4A", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property MB_MS_1A() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("MB_MS_1A", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property MB_MS_1C() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("MB_MS_1C", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property MB_MS_2A() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("MB_MS_2A", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property MB_MS_2C() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("MB_MS_2C", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property MB_MS_4A() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("MB_MS_4A", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CL_MS_1A() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("CL_MS_1A", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CL_MS_1C() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("CL_MS_1C", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CL_MS_2A() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("CL_MS_2A", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CL_MS_2C() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("CL_MS_2C", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CL_MS_4A() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("CL_MS_4A", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property strTheFile() As String
            Get
                Return ResourceManager.GetString("strTheFile", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property strIsNotValid() As String
            Get
                Return ResourceManager.GetString("strIsNotValid", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property strLoadingDS() As String
            Get
                Return ResourceManager.GetString("strLoadingDS", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
