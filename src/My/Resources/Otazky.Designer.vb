Option Strict On
Option Explicit On


Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Class Otazky
        
        Private Shared resourceMan As Global.System.Resources.ResourceManager
        
        Private Shared resourceCulture As Global.System.Globalization.CultureInfo
        
        Friend Sub New()
            MyBase.New()
        End Sub
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Blizky_vychod.Otazky", GetType(Otazky).Assembly)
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
        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property
        
        Friend Shared ReadOnly Property Q00() As String
            Get
                Return ResourceManager.GetString("Q00", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Q01() As String
            Get
                Return ResourceManager.GetString("Q01", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Q02() As String
            Get
                Return ResourceManager.GetString("Q02", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Q03() As String
            Get
                Return ResourceManager.GetString("Q03", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Q04() As String
            Get
                Return ResourceManager.GetString("Q04", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Q05() As String
            Get
                Return ResourceManager.GetString("Q05", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Q06() As String
            Get
                Return ResourceManager.GetString("Q06", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Q07() As String
            Get
                Return ResourceManager.GetString("Q07", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Q08() As String
            Get
                Return ResourceManager.GetString("Q08", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Q09() As String
            Get
                Return ResourceManager.GetString("Q09", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Q10() As String
            Get
                Return ResourceManager.GetString("Q10", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Q11() As String
            Get
                Return ResourceManager.GetString("Q11", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Q12() As String
            Get
                Return ResourceManager.GetString("Q12", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Q13() As String
            Get
                Return ResourceManager.GetString("Q13", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Q14() As String
            Get
                Return ResourceManager.GetString("Q14", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Q15() As String
            Get
                Return ResourceManager.GetString("Q15", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Q16() As String
            Get
                Return ResourceManager.GetString("Q16", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Q17() As String
            Get
                Return ResourceManager.GetString("Q17", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Q18() As String
            Get
                Return ResourceManager.GetString("Q18", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Q19() As String
            Get
                Return ResourceManager.GetString("Q19", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Q20() As String
            Get
                Return ResourceManager.GetString("Q20", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Q21() As String
            Get
                Return ResourceManager.GetString("Q21", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Q22() As String
            Get
                Return ResourceManager.GetString("Q22", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Q23() As String
            Get
                Return ResourceManager.GetString("Q23", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Q24() As String
            Get
                Return ResourceManager.GetString("Q24", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Q25() As String
            Get
                Return ResourceManager.GetString("Q25", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Q26() As String
            Get
                Return ResourceManager.GetString("Q26", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Q27() As String
            Get
                Return ResourceManager.GetString("Q27", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Q28() As String
            Get
                Return ResourceManager.GetString("Q28", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Q29() As String
            Get
                Return ResourceManager.GetString("Q29", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Q30() As String
            Get
                Return ResourceManager.GetString("Q30", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Q31() As String
            Get
                Return ResourceManager.GetString("Q31", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Q32() As String
            Get
                Return ResourceManager.GetString("Q32", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Q33() As String
            Get
                Return ResourceManager.GetString("Q33", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Q34() As String
            Get
                Return ResourceManager.GetString("Q34", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Q35() As String
            Get
                Return ResourceManager.GetString("Q35", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Q36() As String
            Get
                Return ResourceManager.GetString("Q36", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Q37() As String
            Get
                Return ResourceManager.GetString("Q37", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Q38() As String
            Get
                Return ResourceManager.GetString("Q38", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Q39() As String
            Get
                Return ResourceManager.GetString("Q39", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Q40() As String
            Get
                Return ResourceManager.GetString("Q40", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Q41() As String
            Get
                Return ResourceManager.GetString("Q41", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Q42() As String
            Get
                Return ResourceManager.GetString("Q42", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Q43() As String
            Get
                Return ResourceManager.GetString("Q43", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Q44() As String
            Get
                Return ResourceManager.GetString("Q44", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Q45() As String
            Get
                Return ResourceManager.GetString("Q45", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Q46() As String
            Get
                Return ResourceManager.GetString("Q46", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Q47() As String
            Get
                Return ResourceManager.GetString("Q47", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Q48() As String
            Get
                Return ResourceManager.GetString("Q48", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Q49() As String
            Get
                Return ResourceManager.GetString("Q49", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Q50() As String
            Get
                Return ResourceManager.GetString("Q50", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
