''' <summary>
''' Values shared by the forms.
''' </summary>
Module Module1
    ' The patient's Glasgow Coma Scale score: Form1 stores it, Form2 shows it and reads it.
    Public gcs As Integer
End Module
