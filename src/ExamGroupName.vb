''' <summary>
''' Names the exam groups used as keys of the saved exam-settings map.
''' </summary>
Public Class ExamGroupName

    Public Shared AllIndia = "All India"
    Public Shared MP = "MP"
    Public Shared Bihar = "Bihar"
    Public Shared UP = "UP"
    Public Shared OtherExam = "Other Exam"
    Public Shared Practice = "Practice"

End Class
