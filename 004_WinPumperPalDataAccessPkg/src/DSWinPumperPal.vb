Partial Class DSWinPumperPal
    Partial Class EquipmentGasMeterLookupDataTable

    End Class

    Partial Class DailyDataTable

    End Class

End Class
