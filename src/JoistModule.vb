''' <summary>
''' State of the joist designer shared with its load tables: the design's file name, the chosen
''' option (jRadio1..jRadio4) and SetCode, the step that the load tables' Send moves on.
''' </summary>
Module JoistModule
    Public SetCode As Integer
    Public JoistFileName As String
    Public jRadio1, jRadio2, jRadio3, jRadio4 As Boolean
End Module
