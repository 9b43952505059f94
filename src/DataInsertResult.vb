' Carries the outcome of an insert as an immutable pair: whether it succeeded and the new record's
' RID, both fixed by the constructor and exposed read-only.
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports Lorrinix.dispatchGateJob

Public Class DataInsertResult
  Private m_Succeeded As Boolean
  Private m_NewRID As Integer

  Public ReadOnly Property Succeeded As Boolean
    Get
      Return m_Succeeded
    End Get
  End Property
  Public ReadOnly Property NewRID As Integer
    Get
      Return m_NewRID
    End Get
  End Property

  Public Sub New(succeeded As Boolean, newRID As Integer)
    m_Succeeded = succeeded
    m_NewRID = newRID
  End Sub

End Class
