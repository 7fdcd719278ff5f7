Option Strict On
Option Explicit On


Namespace My.Resources

    ''' <summary>
    ''' Typed access to the images of My\Resources.resx. Each call returns a new Bitmap.
    ''' </summary>
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("Loto_associatif.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property bleue() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("bleue"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property rouge() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("rouge"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property verte() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("verte"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property noire() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("noire"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property yellow_sphere() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("yellow_sphere"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aquajaune() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("aquajaune"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ROSE() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ROSE"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property vertvif() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("vertvif"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property violette() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("violette"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property sphere_rose() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("sphere_rose"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property sphere_verte() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("sphere_verte"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bluesphere() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("bluesphere"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property sphere_violette() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("sphere_violette"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property purple_sphere() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("purple_sphere"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property sphere_rouge() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("sphere_rouge"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property sphere_violet() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("sphere_violet"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property seagreen() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("seagreen"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property blue() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("blue"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property green() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("green"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property red() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("red"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property purple() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("purple"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ballonfoot() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ballonfoot"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bouton_green() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("bouton_green"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bouton_purple() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("bouton_purple"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bouton_red() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("bouton_red"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property font1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("font1"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property fontcolor() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("fontcolor"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
