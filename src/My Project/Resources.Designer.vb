Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("ZenraRen.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  The page of the "Body Tone" tab.
        '''</summary>
        Friend ReadOnly Property Body_Tone() As String
            Get
                Return ResourceManager.GetString("Body_Tone")
            End Get
        End Property
        
        '''<summary>
        '''  The page of the "Cooking Tips" tab.
        '''</summary>
        Friend ReadOnly Property Cooking_Tips() As String
            Get
                Return ResourceManager.GetString("Cooking_Tips")
            End Get
        End Property
        
        '''<summary>
        '''  The page of the "Endurance Products" tab.
        '''</summary>
        Friend ReadOnly Property Endurance() As String
            Get
                Return ResourceManager.GetString("Endurance")
            End Get
        End Property
        
        '''<summary>
        '''  The page of the "Fat Loss" tab.
        '''</summary>
        Friend ReadOnly Property Fat_Reduction_Meal_Plan() As String
            Get
                Return ResourceManager.GetString("Fat_Reduction_Meal_Plan")
            End Get
        End Property
        
        '''<summary>
        '''  The page of the "Functional Foods" tab.
        '''</summary>
        Friend ReadOnly Property Functional_Foods() As String
            Get
                Return ResourceManager.GetString("Functional_Foods")
            End Get
        End Property
        
        '''<summary>
        '''  The page of the "Healthy Body" tab.
        '''</summary>
        Friend ReadOnly Property Healthy_Body() As String
            Get
                Return ResourceManager.GetString("Healthy_Body")
            End Get
        End Property
        
        '''<summary>
        '''  The page of the "High Protein Powders" tab.
        '''</summary>
        Friend ReadOnly Property High_Protein_Powders() As String
            Get
                Return ResourceManager.GetString("High_Protein_Powders")
            End Get
        End Property
        
        '''<summary>
        '''  The page of the "Joint Products" tab.
        '''</summary>
        Friend ReadOnly Property Joint_Products() As String
            Get
                Return ResourceManager.GetString("Joint_Products")
            End Get
        End Property
        
        '''<summary>
        '''  The page of the "Lean Muscle" tab.
        '''</summary>
        Friend ReadOnly Property Lean_Muscle_Meal_Plan() As String
            Get
                Return ResourceManager.GetString("Lean_Muscle_Meal_Plan")
            End Get
        End Property
        
        '''<summary>
        '''  The page of the "Muscle Up" tab.
        '''</summary>
        Friend ReadOnly Property Muscle_Up() As String
            Get
                Return ResourceManager.GetString("Muscle_Up")
            End Get
        End Property
        
        '''<summary>
        '''  The page of the "Non Soy Products" tab.
        '''</summary>
        Friend ReadOnly Property Non_Soy() As String
            Get
                Return ResourceManager.GetString("Non_Soy")
            End Get
        End Property
        
        '''<summary>
        '''  The page of the "Nutritional Tips" tab.
        '''</summary>
        Friend ReadOnly Property Nutritional_Tips() As String
            Get
                Return ResourceManager.GetString("Nutritional_Tips")
            End Get
        End Property
        
        '''<summary>
        '''  The page of the "Protein &amp; Carb Blend" tab.
        '''</summary>
        Friend ReadOnly Property Protein_Carbohydrate_Blends() As String
            Get
                Return ResourceManager.GetString("Protein_Carbohydrate_Blends")
            End Get
        End Property
        
        '''<summary>
        '''  The page of the "Shopping List" tab.
        '''</summary>
        Friend ReadOnly Property Shopping_List() As String
            Get
                Return ResourceManager.GetString("Shopping_List")
            End Get
        End Property
        
        '''<summary>
        '''  The page of the "Sports Products" tab.
        '''</summary>
        Friend ReadOnly Property Sports_Products() As String
            Get
                Return ResourceManager.GetString("Sports_Products")
            End Get
        End Property
        
        '''<summary>
        '''  The page of the "Stretch Tips" tab.
        '''</summary>
        Friend ReadOnly Property Stretch_Tips() As String
            Get
                Return ResourceManager.GetString("Stretch_Tips")
            End Get
        End Property
        
        '''<summary>
        '''  The page of the "Tri Action Protein" tab.
        '''</summary>
        Friend ReadOnly Property Tri_Action_Protein() As String
            Get
                Return ResourceManager.GetString("Tri_Action_Protein")
            End Get
        End Property
        
        '''<summary>
        '''  The page of the "Vegetable Proteins Soy" tab.
        '''</summary>
        Friend ReadOnly Property Vegetable_Proteins_Soy() As String
            Get
                Return ResourceManager.GetString("Vegetable_Proteins_Soy")
            End Get
        End Property
    End Module
End Namespace
