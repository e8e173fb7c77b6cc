Option Strict On
Option Explicit On

Namespace My.Resources

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("REGISTR.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        Friend ReadOnly Property Panel_Setting() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Panel_Setting", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property one_page48x48_24_bit1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("one_page48x48_24_bit1", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property one_page48x48_24_bit() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("one_page48x48_24_bit", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property find48x48_24_bit() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("find48x48_24_bit", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property MSGBOX04() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("MSGBOX04", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property print48x48_24_bit() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("print48x48_24_bit", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property yes48x48_24_bit() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("yes48x48_24_bit", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property save_as48x48_24_bit() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("save_as48x48_24_bit", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Notepad() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Notepad", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Wrong() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Wrong", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property forward48x48_24_bit() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("forward48x48_24_bit", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property App() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("App", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property mobsync() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("mobsync", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property INCOMING() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("INCOMING", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property messageboxerror() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("messageboxerror", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property mdf_ndf_dbfiles() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("mdf_ndf_dbfiles", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property user_group48x48_24_bit() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("user_group48x48_24_bit", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property my_cases148x48_24_bit() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("my_cases148x48_24_bit", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
