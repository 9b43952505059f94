Imports System.Windows.Forms
Imports Janus.Windows.GridEX

''' <summary>
''' Event data naming the grid a record event came from.
''' </summary>
Public Class RecordEventArgs
    Inherits System.EventArgs
    ''' <summary>
    ''' The constructor always replaces this default, so passing Nothing leaves GridName as Nothing.
    ''' </summary>
    Private m_GridName As String = String.Empty

    Public ReadOnly Property GridName() As String
        Get
            Return m_GridName
        End Get
    End Property

    ''' <summary>
    ''' Class constructor
    ''' </summary>
    ''' <param name="gridName">Name of the grid control</param>
    Public Sub New(ByVal gridName As String)
        m_GridName = gridName
    End Sub
End Class
