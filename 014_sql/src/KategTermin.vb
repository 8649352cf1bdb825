''' <summary>
''' Values of Termin.Kategorie: 2 = attended, to be billed (the co-payment reads these); 6 = placeholder without a fixed date.
''' </summary>
Public Enum KategTermin
    billable = 2
    dummy_Termin = 6
End Enum
