' Stand-in for Janus.Windows.Common.JanusSuperTip: a component holding the two settings the program sets; it shows no tips of its own.
Imports System.ComponentModel

Namespace Global.Janus.Windows.Common

    Public Class JanusSuperTip
        Inherits Component

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        ''' <summary>Milliseconds a tip stays up.</summary>
        Public Property AutoPopDelay As Integer = 5000

        Public Property ImageList As ImageList

    End Class

End Namespace
