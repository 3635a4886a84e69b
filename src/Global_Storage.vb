''' <summary>
''' Holds game state shared between forms that are handed the same instance. Each property just
''' reads or overwrites its private field with no range checks, so any Integer or Boolean is
''' accepted.
''' </summary>
Public Class Global_Storage
    'COMMENT: First we declare our variables -private they are until accessed by the Set & Get properties

    Private intWorkOrderNumber As Integer         'a variable that can be used by all forms
    ''' <summary>
    ''' Starts at 1, so a fresh instance reports progress 1 before anything sets it.
    ''' </summary>
    Private intBlockConstructionProgress As Integer = 1  '' build progress value, initialized to a starting value	
    ''' <summary>
    ''' Stays False until NewGame is set.
    ''' </summary>
    Private bolNewGame As Boolean

    Public Property WorkOrderNumber() As Integer     'declaring with 'Property'


        'COMMENT: we use the 'Get' to return a value
        Get
            Return intWorkOrderNumber

        End Get


        'COMMENT: then we use the 'Set' to add new Data
        Set(ByVal value As Integer)

            intWorkOrderNumber = value

        End Set


    End Property

    Public Property BlockConstructionProgress() As Integer    'Access Property

        'COMMENT: we use the 'Get' to return a value
        Get
            Return intBlockConstructionProgress

        End Get

        'COMMENT: then we use 'Set' to save data
        Set(ByVal value As Integer)
            intBlockConstructionProgress = value

        End Set

    End Property

    Public Property NewGame() As Boolean    'Access Property

        'If true, it is a new game
        Get
            Return bolNewGame

        End Get

        Set(ByVal value As Boolean)
            bolNewGame = value

        End Set

    End Property

End Class
