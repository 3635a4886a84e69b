Option Strict On
Option Explicit On


Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Block_Builder_2.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Backdrop_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Backdrop_1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Background_GUI1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Background_GUI1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Backhoe_Idle() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Backhoe_Idle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Button() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Button", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Cement() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Cement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Cheers() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Cheers", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Crane() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Crane", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DumpTruck() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("DumpTruck", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Forklift() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Forklift", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property game_over() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("game_over", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Go_To_Work() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Go_To_Work", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property hammering() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("hammering", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Landscaping() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Landscaping", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Level() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Level", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Main_Menu() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Main_Menu", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Mixer() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Mixer", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Multi_Meter() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Multi_Meter", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Painting() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Painting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Tape_Measure() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Tape_Measure", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Tractor_Idle() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Tractor_Idle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Try_again() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Try_again", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Turn_Off_Engine() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Turn_Off_Engine", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Turn_Off_Motor() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Turn_Off_Motor", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
