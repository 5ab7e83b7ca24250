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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("PntDet.Resources", GetType(Resources).Assembly)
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

        Friend ReadOnly Property accuracyAnalysis() As String
            Get
                Return ResourceManager.GetString("accuracyAnalysis", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property equivalentPoints() As String
            Get
                Return ResourceManager.GetString("equivalentPoints", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property googlePlus() As String
            Get
                Return ResourceManager.GetString("googlePlus", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property homePage() As String
            Get
                Return ResourceManager.GetString("homePage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property invalidAngleValue() As String
            Get
                Return ResourceManager.GetString("invalidAngleValue", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property invalidHeadingAngleValue() As String
            Get
                Return ResourceManager.GetString("invalidHeadingAngleValue", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property invalidInputData() As String
            Get
                Return ResourceManager.GetString("invalidInputData", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property invalidSideValue() As String
            Get
                Return ResourceManager.GetString("invalidSideValue", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property negativeOrZeroLengthSide() As String
            Get
                Return ResourceManager.GetString("negativeOrZeroLengthSide", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property notAVerticesOfATriangle() As String
            Get
                Return ResourceManager.GetString("notAVerticesOfATriangle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ResectionImage() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ResectionImage", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property права_засечка() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("права_засечка", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property линейна_засечка() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("линейна_засечка", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property warning() As String
            Get
                Return ResourceManager.GetString("warning", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
