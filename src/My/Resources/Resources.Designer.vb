Option Strict On
Option Explicit On

Namespace My.Resources
    
    '''<summary>
    '''  Une classe de ressource fortement typée destinée, entre autres, à la consultation des chaînes localisées.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  Retourne l'instance ResourceManager mise en cache utilisée par cette classe.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("matrice_des_contradictions.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Remplace la propriété CurrentUICulture du thread actuel pour toutes
        '''  les recherches de ressources à l'aide de cette classe de ressource fortement typée.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        Friend ReadOnly Property ex_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ex_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ex_10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ex_10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ex_11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ex_11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ex_12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ex_12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ex_13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ex_13", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ex_14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ex_14", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ex_15() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ex_15", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ex_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ex_16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ex_17() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ex_17", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ex_18() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ex_18", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ex_19() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ex_19", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ex_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ex_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ex_20() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ex_20", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ex_21() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ex_21", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ex_22() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ex_22", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ex_23() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ex_23", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ex_24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ex_24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ex_25() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ex_25", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ex_26() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ex_26", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ex_27() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ex_27", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ex_28() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ex_28", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ex_29() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ex_29", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ex_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ex_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ex_30() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ex_30", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ex_31() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ex_31", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ex_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ex_32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ex_33() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ex_33", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ex_34() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ex_34", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ex_35() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ex_35", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ex_36() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ex_36", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ex_37() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ex_37", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ex_38() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ex_38", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ex_39() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ex_39", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ex_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ex_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ex_40() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ex_40", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ex_41() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ex_41", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ex_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ex_5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ex_6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ex_6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ex_7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ex_7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ex_8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ex_8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ex_9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ex_9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
