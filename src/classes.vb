''' <summary>
''' Holds a Tank class that keeps a model name and a level as plain strings and formats them for
''' display with the level in parentheses ahead of the name.
''' </summary>
Module classes
    Public Class Tank
        Private TankName As String
        Private TankLvl As String
        Public Property model() As String
            Get
                Return TankName
            End Get
            Set(ByVal value As String)
                TankName = value
            End Set
        End Property
        Public Property lvl() As String
            Get
                Return TankLvl
            End Get
            Set(ByVal value As String)
                TankLvl = value
            End Set
        End Property
        ''' <summary>
        ''' Level comes first, so a tank whose lvl is "5" and model is "Alpha" displays as "(5)
        ''' Alpha".
        ''' </summary>
        Public Overrides Function ToString() As String
            Return "(" & TankLvl & ") " & TankName
        End Function
    End Class

End Module
