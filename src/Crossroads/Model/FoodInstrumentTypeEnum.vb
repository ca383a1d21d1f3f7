' Declares FoodInstrumentTypeEnum as an empty public class, not an Enum.
Namespace Crossroads.Model

Public Class FoodInstrumentTypeEnum
End Class

End Namespace
