''' <summary>
''' Holds one student's ID, name and GPA in private fields behind read/write properties, filled
''' either by the three-argument constructor or by setting the properties after the empty one.
''' ToString returns only the name, so a ListBox holding these objects lists names while each item
''' keeps all three values.
''' </summary>
Public Class StudentClass
    Public Overrides Function ToString() As String
        Return NameString
    End Function
    Dim IDstring As String
    Public Property ID() As String
        Get
            Return IDstring
        End Get
        Set(ByVal value As String)
            IDstring = value
        End Set
    End Property
    Dim NameString As String
    Public Property Name() As String
        Get
            Return NameString
        End Get
        Set(ByVal value As String)
            NameString = value
        End Set
    End Property

    Dim GPADecimal As Decimal
    Public Property GPA() As Decimal
        Get
            Return GPADecimal
        End Get
        Set(ByVal value As Decimal)
            GPADecimal = value
        End Set
    End Property

    ''' <summary>
    ''' Leaves every field at its default: Nothing for ID and Name, zero for GPA.
    ''' </summary>
    Public Sub New()
        'do nothing
    End Sub

    Public Sub New(ByVal IDstring As String, ByVal NameString As String, ByVal GPADecimal As Decimal)
        'assign values to properties
        Me.ID = IDstring
        ' The parameters shadow the same-named fields, so Me. makes each assignment go through the
        ' property rather than the argument.
        Me.Name = NameString
        Me.GPA = GPADecimal

    End Sub

End Class
