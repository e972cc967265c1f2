''' <summary>
''' Asks for the date an equipment record is saved under.
''' </summary>
Public Class dfrmEquipmentDate2

    Public Property EquipmentDate() As Date
        Get
            Return dtpEquipmentDate.Value.Date
        End Get
        Set(ByVal value As Date)
            dtpEquipmentDate.Value = value
        End Set
    End Property

End Class
