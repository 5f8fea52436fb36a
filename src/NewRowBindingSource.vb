''' <summary>
''' A BindingSource whose AddNew also moves Position to the new row. Mono's leaves Position where it was; the
''' forms' handlers write the new row through bound text boxes right after AddNew.
''' </summary>
Public Class NewRowBindingSource
    Inherits BindingSource

    Public Sub New(container As IContainer)
        MyBase.New(container)
    End Sub

    Public Overrides Function AddNew() As Object
        Dim row = MyBase.AddNew()
        Position = IndexOf(row)
        Return row
    End Function
End Class
