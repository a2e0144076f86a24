Option Strict On
Option Explicit On

Imports System

Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Class Excelfiles

        Private Shared resourceMan As Global.System.Resources.ResourceManager

        Private Shared resourceCulture As Global.System.Globalization.CultureInfo

        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Aplicação_gráfica.Excelfiles", GetType(Excelfiles).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        Friend Shared ReadOnly Property Modelo_Combinado() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Modelo_Combinado", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        Friend Shared ReadOnly Property Modelo_Longo_Prazo() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Modelo_Longo_Prazo", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
    End Class
End Namespace
