''' <summary>
''' Value keeps the stored field value. Lists show only Description, because ToString returns it.
''' </summary>
Public Class VDPair

    'Representing a value-description pair.
    'Used to convert from a fieldtype alue to a description.
    'Allows you to bind a description to a field value.
    'Used for for entry fields.
    'The combo displays the description but the actual value is the field value.

    'Public word "pair" is so named because you have 2 pieces of information attached together

    Public Value As Object
    Public Description As String

    Sub New(ByVal NewValue As Object, ByVal NewDescription As String)
        Value = NewValue
        Description = NewDescription

    End Sub

    ''' <summary>
    ''' Returns Nothing when the pair was built without a description.
    ''' </summary>
    Public Overrides Function ToString() As String
        'The combo box searches the list returning
        'the object that's 'ToString' equals the value in the data source
        'We need to override ToString to return only
        'the description, not the complete namespace and class name

        Return Description
    End Function

End Class
