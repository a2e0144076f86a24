Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Class GAMSfiles_SM
        
        Private Shared resourceMan As Global.System.Resources.ResourceManager
        
        Private Shared resourceCulture As Global.System.Globalization.CultureInfo
        
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Friend Sub New()
            MyBase.New
        End Sub
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Aplicação_gráfica.GAMSfiles_SM", GetType(GAMSfiles_SM).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        Friend Shared ReadOnly Property ShortTermModel_Co2Variation_GraphicalInterface() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("ShortTermModel_Co2Variation_GraphicalInterface", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property ShortTermModel_GraphicalInterface() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("ShortTermModel_GraphicalInterface", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property ShortTermModel_simplified_Co2Variation_GraphicalInterface() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("ShortTermModel_simplified_Co2Variation_GraphicalInterface", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property ShortTermModel_simplified_coefficients_Co2Variation_GraphicalInterface() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("ShortTermModel_simplified_coefficients_Co2Variation_GraphicalInterface", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property ShortTermModel_simplified_coefficients_GraphicalInterface() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("ShortTermModel_simplified_coefficients_GraphicalInterface", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property ShortTermModel_simplified_emissions_coefficients_Co2Variation_GraphicalInterface() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("ShortTermModel_simplified_emissions_coefficients_Co2Variation_GraphicalInterface", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property ShortTermModel_simplified_emissions_coefficients_GraphicalInterface() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("ShortTermModel_simplified_emissions_coefficients_GraphicalInterface", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property ShortTermModel_simplified_fuel_coefficients_Co2Variation_GraphicalInterface() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("ShortTermModel_simplified_fuel_coefficients_Co2Variation_GraphicalInterface", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property ShortTermModel_simplified_fuel_coefficients_GraphicalInterface() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("ShortTermModel_simplified_fuel_coefficients_GraphicalInterface", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property ShortTermModel_simplified_GraphicalInterface() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("ShortTermModel_simplified_GraphicalInterface", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
    End Class
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Class GAMSfiles_LM
        
        Private Shared resourceMan As Global.System.Resources.ResourceManager
        
        Private Shared resourceCulture As Global.System.Globalization.CultureInfo
        
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Friend Sub New()
            MyBase.New
        End Sub
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Aplicação_gráfica.GAMSfiles_LM", GetType(GAMSfiles_LM).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        Friend Shared ReadOnly Property LongTermModel_Co2Variations_GraphicalInterface() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("LongTermModel_Co2Variations_GraphicalInterface", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property LongTermModel_GraphicalInterface() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("LongTermModel_GraphicalInterface", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property LongTermModel_WindVariations_CO2_GraphicalInterface() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("LongTermModel_WindVariations_CO2_GraphicalInterface", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property LongTermModel_WindVariations_GraphicalInterface() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("LongTermModel_WindVariations_GraphicalInterface", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property LongTermModel_WindVariations_Offshore_CO2_GraphicalInterface() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("LongTermModel_WindVariations_Offshore_CO2_GraphicalInterface", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property LongTermModel_WindVariations_Offshore_GraphicalInterface() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("LongTermModel_WindVariations_Offshore_GraphicalInterface", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property LongTermModel_WindVariations_Onshore_CO2_GraphicalInterface() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("LongTermModel_WindVariations_Onshore_CO2_GraphicalInterface", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property LongTermModel_WindVariations_Onshore_GraphicalInterface() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("LongTermModel_WindVariations_Onshore_GraphicalInterface", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
    End Class
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Class GAMSfiles_CM
        
        Private Shared resourceMan As Global.System.Resources.ResourceManager
        
        Private Shared resourceCulture As Global.System.Globalization.CultureInfo
        
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Friend Sub New()
            MyBase.New
        End Sub
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Aplicação_gráfica.GAMSfiles_CM", GetType(GAMSfiles_CM).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        Friend Shared ReadOnly Property IntegratedModel_Co2Variation_CoefficientsVariation_GraphicalInterface() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("IntegratedModel_Co2Variation_CoefficientsVariation_GraphicalInterface", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property IntegratedModel_Co2Variation_CoefficientsVariation_week_GraphicalInterface() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("IntegratedModel_Co2Variation_CoefficientsVariation_week_GraphicalInterface", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property IntegratedModel_Co2Variation_Offshore_CoefficientsVariation_GraphicalInterface() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("IntegratedModel_Co2Variation_Offshore_CoefficientsVariation_GraphicalInterface", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property IntegratedModel_Co2Variation_Offshore_CoefficientsVariation_week_GraphicalInterface() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("IntegratedModel_Co2Variation_Offshore_CoefficientsVariation_week_GraphicalInterface", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property IntegratedModel_Co2Variation_Onshore_CoefficientsVariation_GraphicalInterface() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("IntegratedModel_Co2Variation_Onshore_CoefficientsVariation_GraphicalInterface", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property IntegratedModel_Co2Variation_Onshore_CoefficientsVariation_week_GraphicalInterface() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("IntegratedModel_Co2Variation_Onshore_CoefficientsVariation_week_GraphicalInterface", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property IntegratedModel_Co2Variation_OnshoreOffshore_CoefficientsVariation_GraphicalInterface() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("IntegratedModel_Co2Variation_OnshoreOffshore_CoefficientsVariation_GraphicalInterface", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property IntegratedModel_Co2Variation_OnshoreOffshore_CoefficientsVariation_week_GraphicalInterface() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("IntegratedModel_Co2Variation_OnshoreOffshore_CoefficientsVariation_week_GraphicalInterface", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property IntegratedModel_Co2Variations_GraphicalInterface() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("IntegratedModel_Co2Variations_GraphicalInterface", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property IntegratedModel_Co2Variations_Offshore_GraphicalInterface() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("IntegratedModel_Co2Variations_Offshore_GraphicalInterface", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property IntegratedModel_Co2Variations_Offshore_week_GraphicalInterface() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("IntegratedModel_Co2Variations_Offshore_week_GraphicalInterface", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property IntegratedModel_Co2Variations_Onshore_GraphicalInterface() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("IntegratedModel_Co2Variations_Onshore_GraphicalInterface", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property IntegratedModel_Co2Variations_Onshore_week_GraphicalInterface() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("IntegratedModel_Co2Variations_Onshore_week_GraphicalInterface", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property IntegratedModel_Co2Variations_OnshoreOffshore_GraphicalInterface() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("IntegratedModel_Co2Variations_OnshoreOffshore_GraphicalInterface", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property IntegratedModel_Co2Variations_OnshoreOffshore_week_GraphicalInterface() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("IntegratedModel_Co2Variations_OnshoreOffshore_week_GraphicalInterface", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property IntegratedModel_Co2Variations_week_GraphicalInterface() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("IntegratedModel_Co2Variations_week_GraphicalInterface", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property IntegratedModel_CoefficientsVariation_GraphicalInterface() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("IntegratedModel_CoefficientsVariation_GraphicalInterface", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property IntegratedModel_CoefficientsVariation_week_GraphicalInterface() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("IntegratedModel_CoefficientsVariation_week_GraphicalInterface", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property IntegratedModel_GraphicalInterface() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("IntegratedModel_GraphicalInterface", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property IntegratedModel_Offshore_CoefficientsVariation_GraphicalInterface() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("IntegratedModel_Offshore_CoefficientsVariation_GraphicalInterface", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property IntegratedModel_Offshore_CoefficientsVariation_week_GraphicalInterface() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("IntegratedModel_Offshore_CoefficientsVariation_week_GraphicalInterface", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property IntegratedModel_Offshore_GraphicalInterface() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("IntegratedModel_Offshore_GraphicalInterface", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property IntegratedModel_Offshore_week_GraphicalInterface() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("IntegratedModel_Offshore_week_GraphicalInterface", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property IntegratedModel_Onshore_CoefficientsVariation_GraphicalInterface() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("IntegratedModel_Onshore_CoefficientsVariation_GraphicalInterface", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property IntegratedModel_Onshore_CoefficientsVariation_week_GraphicalInterface() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("IntegratedModel_Onshore_CoefficientsVariation_week_GraphicalInterface", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property IntegratedModel_Onshore_GraphicalInterface() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("IntegratedModel_Onshore_GraphicalInterface", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property IntegratedModel_Onshore_week_GraphicalInterface() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("IntegratedModel_Onshore_week_GraphicalInterface", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property IntegratedModel_OnshoreOffshore_CoefficientsVariation_GraphicalInterface() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("IntegratedModel_OnshoreOffshore_CoefficientsVariation_GraphicalInterface", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property IntegratedModel_OnshoreOffshore_CoefficientsVariation_week_GraphicalInterface() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("IntegratedModel_OnshoreOffshore_CoefficientsVariation_week_GraphicalInterface", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property IntegratedModel_OnshoreOffshore_GraphicalInterface() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("IntegratedModel_OnshoreOffshore_GraphicalInterface", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property IntegratedModel_OnshoreOffshore_week_GraphicalInterface() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("IntegratedModel_OnshoreOffshore_week_GraphicalInterface", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property IntegratedModel_week_GraphicalInterface() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("IntegratedModel_week_GraphicalInterface", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
    End Class
End Namespace
