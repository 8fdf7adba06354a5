Option Strict Off
Option Explicit On
''' <summary>
''' One toggle button of the Flags window. Index is the flag it sets, whatever its caption says.
''' </summary>
Friend Class myButton
    Inherits System.Windows.Forms.CheckBox

    Public Index As Integer

    Public Sub New(ByVal aIndex As Integer)
        MyBase.New()
        Index = aIndex
        Me.Appearance = System.Windows.Forms.Appearance.Button
        Me.Text = aIndex.ToString
    End Sub

End Class
