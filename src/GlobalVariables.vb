Public Module GlobalVariables
    Public strCat1 As String
    Public strCat2 As String
    Public strCat3 As String
    Public strCat4 As String
    Public strCat5 As String
    Public strCat6 As String
    Public dblP1Score As Double = 0
    Public dblP2Score As Double = 0
    Public dblP3Score As Double = 0
    Public dblRnds As Double = 0
    ''' <summary>
    ''' Bounds are inclusive, giving six categories by five questions; without an As clause each
    ''' element is Object.
    ''' </summary>
    Public strQuestions(5, 4)
    Public strAnswers(5, 4)
    Public strPassQuestion As String
    Public strPassAnswer As String
    Public dblPassPts As Double
    ''' <summary>
    ''' Indexes 0 to 2 give three wagers.
    ''' </summary>
    Public dblWager(2) As Double
    Public strFinal(0, 2) As String
    ''' <summary>
    ''' The folder of saved games: C:\Jeopardy on Windows, elsewhere Jeopardy in the user's home folder.
    ''' </summary>
    Public strGameFolder As String = If(Environment.OSVersion.Platform = PlatformID.Win32NT, "C:\Jeopardy",
        IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "Jeopardy"))
End Module
