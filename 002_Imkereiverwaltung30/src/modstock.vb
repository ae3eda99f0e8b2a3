''' <summary>
''' Data holder for one item with a screen position, a numeric ID, a Short colour code, an
''' identifier text and a Color; each property reads and writes its backing field without checks.
''' </summary>
Public Class modstock

#Region "Variables"
    Private mPosition As Point
    Private mID As Long
    Private mFarbe As Short
    Private mBeute As String
    Private mBeutenFarbe As Color
#End Region

#Region "Public cTor"
    ''' <summary>
    ''' Leaves every field at its default: Point (0,0), ID 0, Farbe 0, Beutenkennung Nothing and
    ''' Beutenfarbe Color.Empty.
    ''' </summary>
    Public Sub New()
    End Sub
    ''' <summary>
    ''' Copies each argument into its field as given, including a Nothing Beutenkennung.
    ''' </summary>
    Public Sub New(position As Point, ID As Long, Farbe As Short, Beutenkennung As String, Beutenfarbe As Color)
        mPosition = position
        mID = ID
        mFarbe = Farbe
        mBeute = Beutenkennung
        mBeutenFarbe = Beutenfarbe
    End Sub
#End Region

#Region "Public Properties"
    Public Property Beutenfarbe As Color
        Get
            Return mBeutenFarbe
        End Get
        Set(value As Color)
            mBeutenFarbe = value
        End Set
    End Property
    Public Property Beutenkennung As String
        Get
            Return mBeute
        End Get
        Set(value As String)
            mBeute = value
        End Set
    End Property
    Public Property Farbe As Short
        Get
            Return mFarbe
        End Get
        Set(value As Short)
            mFarbe = value
        End Set
    End Property
    Public Property ID As Long
        Get
            Return mID
        End Get
        Set(value As Long)
            mID = value
        End Set
    End Property
    Public Property Position As Point
        Get
            Return mPosition
        End Get
        Set(value As Point)
            mPosition = value
        End Set
    End Property
#End Region

End Class
