''' <summary>
''' Lists the exam names as shared strings. Settings code compares them with an exam's stored name
''' to pick per-exam options and icons. The three practice names contain spaces while the others do
''' not, so saved or displayed values must match these strings exactly.
''' </summary>
Public Class ExamName

    Public Shared SSC = "SSC"
    Public Shared RRB = "RRB"
    Public Shared AllInOne = "AllInOne"

    Public Shared CPCT = "CPCT"
    Public Shared Highcourt_AG3 = "Highcourt_AG3"
    Public Shared Highcourt_JJA = "Highcourt_JJA"

    Public Shared Beltron = "Beltron"
    Public Shared CivilCourt = "CivilCourt"

    Public Shared Allahabad_Highcourt = "Allahabad_Highcourt"
    Public Shared UP_Police = "UP_Police"
    Public Shared UPPCL = "UPPCL"
    Public Shared UPSSSC = "UPSSSC"

    Public Shared PrintMode = "PrintMode"
    Public Shared Dictation = "Dictation"

    Public Shared English_Practice = "English Practice"
    Public Shared Hindi_Practice = "Hindi Practice"
    Public Shared Krutidev_Practice = "Krutidev Practice"

    Public Shared MP_Police = "MP_Police"
    Public Shared BSF = "BSF"

End Class
