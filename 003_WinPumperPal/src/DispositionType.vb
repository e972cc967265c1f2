''' <summary>
''' Distinguishes two disposition kinds: an oil run or a water haul.
''' </summary>
Public Enum DispositionType
	OilRun
	WaterHaul
End Enum
