Option Strict On
Option Explicit On

Namespace Dialogs
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Partial Friend Module ResourceStrings
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Dialogs.ResourceStrings", GetType(ResourceStrings).Assembly)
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
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        Friend ReadOnly Property ErrMinMustBeLessThanMax() As String
            Get
                Return ResourceManager.GetString("ErrMinMustBeLessThanMax", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ErrNoShap() As String
            Get
                Return ResourceManager.GetString("ErrNoShap", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ErrNoShapeFile() As String
            Get
                Return ResourceManager.GetString("ErrNoShapeFile", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ErrSaving() As String
            Get
                Return ResourceManager.GetString("ErrSaving", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ErrShpWriting() As String
            Get
                Return ResourceManager.GetString("ErrShpWriting", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ErrValueReq() As String
            Get
                Return ResourceManager.GetString("ErrValueReq", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ErrWeightSum() As String
            Get
                Return ResourceManager.GetString("ErrWeightSum", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ErrXlsOnly1Table() As String
            Get
                Return ResourceManager.GetString("ErrXlsOnly1Table", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ErrXlsPasteMaxUnderMin() As String
            Get
                Return ResourceManager.GetString("ErrXlsPasteMaxUnderMin", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ErrXlsPasteMinOverMax() As String
            Get
                Return ResourceManager.GetString("ErrXlsPasteMinOverMax", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ErrXlsPasteSkip() As String
            Get
                Return ResourceManager.GetString("ErrXlsPasteSkip", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ErrXlsPasteWeightSum() As String
            Get
                Return ResourceManager.GetString("ErrXlsPasteWeightSum", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ESRIShape() As String
            Get
                Return ResourceManager.GetString("ESRIShape", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EvHoProject() As String
            Get
                Return ResourceManager.GetString("EvHoProject", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Exclude() As String
            Get
                Return ResourceManager.GetString("Exclude", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property FileBlock() As String
            Get
                Return ResourceManager.GetString("FileBlock", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property FileNotRead() As String
            Get
                Return ResourceManager.GetString("FileNotRead", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GCSHP() As String
            Get
                Return ResourceManager.GetString("GCSHP", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ImportFromShapeFunctionNot() As String
            Get
                Return ResourceManager.GetString("ImportFromShapeFunctionNot", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ImportFromShapeMissing() As String
            Get
                Return ResourceManager.GetString("ImportFromShapeMissing", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Include() As String
            Get
                Return ResourceManager.GetString("Include", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Incompatible() As String
            Get
                Return ResourceManager.GetString("Incompatible", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Industrial() As String
            Get
                Return ResourceManager.GetString("Industrial", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Injured() As String
            Get
                Return ResourceManager.GetString("Injured", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Institutional() As String
            Get
                Return ResourceManager.GetString("Institutional", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Key() As String
            Get
                Return ResourceManager.GetString("Key", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Loading() As String
            Get
                Return ResourceManager.GetString("Loading", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Maps() As String
            Get
                Return ResourceManager.GetString("Maps", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property NFactors() As String
            Get
                Return ResourceManager.GetString("NFactors", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property NoAssigned() As String
            Get
                Return ResourceManager.GetString("NoAssigned", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property NoUsed() As String
            Get
                Return ResourceManager.GetString("NoUsed", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OpAcc() As String
            Get
                Return ResourceManager.GetString("opAcc", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OpHumanImpact() As String
            Get
                Return ResourceManager.GetString("opHumanImpact", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OpNatural() As String
            Get
                Return ResourceManager.GetString("opNatural", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OpSocial() As String
            Get
                Return ResourceManager.GetString("opSocial", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property SelVar() As String
            Get
                Return ResourceManager.GetString("SelVar", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property SinArchivo() As String
            Get
                Return ResourceManager.GetString("SinArchivo", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TipCopy() As String
            Get
                Return ResourceManager.GetString("TipCopy", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TipCopyPaste() As String
            Get
                Return ResourceManager.GetString("TipCopyPaste", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TipDelete() As String
            Get
                Return ResourceManager.GetString("TipDelete", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TipDeletedValue() As String
            Get
                Return ResourceManager.GetString("TipDeletedValue", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TipRClick() As String
            Get
                Return ResourceManager.GetString("TipRClick", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ToFunction() As String
            Get
                Return ResourceManager.GetString("toFunction", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WarnDuplicate() As String
            Get
                Return ResourceManager.GetString("WarnDuplicate", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Warning() As String
            Get
                Return ResourceManager.GetString("Warning", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WarnLostCurr() As String
            Get
                Return ResourceManager.GetString("WarnLostCurr", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WOHome() As String
            Get
                Return ResourceManager.GetString("WOHome", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WOWork() As String
            Get
                Return ResourceManager.GetString("WOWork", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
