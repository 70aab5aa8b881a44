Option Strict On
Option Explicit On


Namespace My.Resources
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '<summary>
        '  Retorna a instância de ResourceManager armazenada em cache usada por essa classe.
        '</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("ZALTETOR.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '<summary>
        '  Substitui a propriedade CurrentUICulture do thread atual para todas as
        '  pesquisas de recursos que usam essa classe de recurso fortemente tipado.
        '</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property
        
        '<summary>
        '  Consulta um recurso localizado do tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property apagar() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("apagar", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Consulta um recurso localizado do tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property barra() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("barra", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Consulta um recurso localizado do tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property btn_modelo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("btn_modelo", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Consulta um recurso localizado do tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property busca_icon() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("busca_icon", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Consulta um recurso localizado do tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property busca_icon2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("busca_icon2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Consulta um recurso localizado do tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property logomedial_transp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("logomedial_transp", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Consulta um recurso localizado do tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property logomedial_transp1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("logomedial_transp1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Consulta um recurso localizado do tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property CalviRix() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CalviRix", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
