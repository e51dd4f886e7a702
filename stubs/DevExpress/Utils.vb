' Stand-in for DevExpress.Utils (formats, appearance, images), written for CyveNia: not DevExpress's code.

Imports System.Collections.ObjectModel

Namespace DevExpress.Utils

    Public Enum FormatType
        None
        Numeric
        DateTime
        Custom
    End Enum

    Public Enum HorzAlignment
        [Default]
        Near
        Center
        Far
    End Enum

    Public Enum DefaultBoolean
        [True]
        [False]
        [Default]
    End Enum

    ' How a value is shown: FormatString is a .NET format ("n2", "#,##0", "{0:n2}") applied when FormatType is not None.
    Public Class FormatInfo
        Public Property FormatType As FormatType = FormatType.None
        Public Property FormatString As String = ""

        Public Function GetDisplayText(ByVal value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            If FormatType = FormatType.None OrElse String.IsNullOrEmpty(FormatString) Then Return value.ToString()
            Try
                If FormatString.Contains("{") Then Return String.Format(FormatString, value)
                If FormatType = FormatType.Numeric AndAlso TypeOf value Is String AndAlso IsNumeric(value) Then value = CDbl(value)
                If TypeOf value Is IFormattable Then Return DirectCast(value, IFormattable).ToString(FormatString, Nothing)
            Catch ex As FormatException
            End Try
            Return value.ToString()
        End Function
    End Class

    Public Class AppearanceOptions
        Public Property UseBackColor As Boolean
        Public Property UseTextOptions As Boolean
    End Class

    Public Class TextOptions
        Public Property HAlignment As HorzAlignment = HorzAlignment.Default
    End Class

    Public Class AppearanceObject
        Public Property BackColor As Color = Color.Empty
        Public Property BackColor2 As Color = Color.Empty
        Public ReadOnly Property Options As New AppearanceOptions
        Public ReadOnly Property TextOptions As New TextOptions
    End Class

    ' A list that tells its owner when it changes, so the owner can show the change.
    Public Class ItemCollection(Of T)
        Inherits Collection(Of T)

        Private ReadOnly changed As Action
        ' Called for each item that comes in, e.g. to give it its owner.
        Private ReadOnly attach As Action(Of T)

        Friend Sub New(Optional ByVal changed As Action = Nothing, Optional ByVal attach As Action(Of T) = Nothing)
            Me.changed = changed
            Me.attach = attach
        End Sub

        Public Sub AddRange(ByVal ParamArray values As T())
            For Each value In values
                If attach IsNot Nothing Then attach(value)
                Items.Add(value)
            Next
            OnChanged()
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As T)
            If attach IsNot Nothing Then attach(item)
            MyBase.InsertItem(index, item)
            OnChanged()
        End Sub

        Protected Overrides Sub SetItem(ByVal index As Integer, ByVal item As T)
            If attach IsNot Nothing Then attach(item)
            MyBase.SetItem(index, item)
            OnChanged()
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            MyBase.RemoveItem(index)
            OnChanged()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            OnChanged()
        End Sub

        Private Sub OnChanged()
            If changed IsNot Nothing Then changed()
        End Sub
    End Class

    Public Class ImageCollection
        Inherits System.ComponentModel.Component
    End Class

End Namespace

Namespace DevExpress.Utils.Layout

    ' The program only imports this namespace; a plain table panel keeps the Imports resolved.
    Public Class TablePanel
        Inherits TableLayoutPanel
    End Class

End Namespace
