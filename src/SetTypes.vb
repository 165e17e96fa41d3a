''' <summary>
''' Maps the integer codes of the game settings to their display labels. Each function builds and
''' returns a new dictionary on every call, so a caller can change its copy without affecting the
''' others. Dictionary.Add throws on a duplicate key, so the keys within each table must stay
''' unique.
''' </summary>
Module SetTypes
    Function returnSides() As Dictionary(Of Integer, String)
        Dim Sides As New Dictionary(Of Integer, String)
        Sides.Add(0, "Allies")
        Sides.Add(1, "Axis")
        Return Sides
    End Function

    ''' <summary>
    ''' Lower codes carry the higher ranks: 0 is Elite and 4 is Recruit.
    ''' </summary>
    Function returnDifficulty() As Dictionary(Of Integer, String)
        Dim Difficulty As New Dictionary(Of Integer, String)
        Difficulty.Add(0, "Elite")
        Difficulty.Add(1, "Veteran")
        Difficulty.Add(2, "Line")
        Difficulty.Add(3, "Green")
        Difficulty.Add(4, "Recruit")
        Return Difficulty
    End Function

    ''' <summary>
    ''' These keys are not consecutive. Each one is ten times the labelled duration in seconds, so
    ''' 9000 / 10 = 900 s = 15 minutes, and 100 gives 10 seconds. Looking up an unlisted value with
    ''' the indexer throws KeyNotFoundException.
    ''' </summary>
    Function returnTimer() As Dictionary(Of Integer, String)
        Dim Timer As New Dictionary(Of Integer, String)
        Timer.Add(100, "10 Seconds")
        Timer.Add(9000, "15 Minutes")
        Timer.Add(12000, "20 Minutes")
        Timer.Add(18000, "30 Minutes")
        Timer.Add(27000, "45 Minutes")
        Timer.Add(36000, "60 Minutes")
        Return Timer
    End Function

    ''' <summary>
    ''' Unlike the other tables, codes here start at 1, so 0 has no label.
    ''' </summary>
    Function returnGametype() As Dictionary(Of Integer, String)
        Dim Gametype As New Dictionary(Of Integer, String)
        Gametype.Add(1, "Battle")
        Gametype.Add(2, "Operation")
        Gametype.Add(3, "Campaign")
        Gametype.Add(4, "Boot Camp")
        Return Gametype
    End Function

    Function returnWeather() As Dictionary(Of Integer, String)
        Dim Weather As New Dictionary(Of Integer, String)
        Weather.Add(0, "Clear")
        Weather.Add(1, "Mud")
        Weather.Add(2, "Deep Mud")
        Weather.Add(3, "Snow")
        Weather.Add(4, "Deep Snow")
        Return Weather
    End Function

    Function returnDensity() As Dictionary(Of Integer, String)
        Dim Density As New Dictionary(Of Integer, String)
        Density.Add(0, "Open")
        Density.Add(1, "Mixed")
        Density.Add(2, "Dense")
        Return Density
    End Function

    ''' <summary>
    ''' Keys 0 to 15 advance one season at a time from Summer 1941. Adding 4 gives the same season a
    ''' year later, so Fall 1941 is 1 and Fall 1942 is 5.
    ''' </summary>
    Function returnSeason() As Dictionary(Of Integer, String)
        Dim Season As New Dictionary(Of Integer, String)
        Season.Add(0, "Summer 1941")
        Season.Add(1, "Fall 1941")
        Season.Add(2, "Winter 1941")
        Season.Add(3, "Spring 1942")
        Season.Add(4, "Summer 1942")
        Season.Add(5, "Fall 1942")
        Season.Add(6, "Winter 1942")
        Season.Add(7, "Spring 1943")
        Season.Add(8, "Summer 1943")
        Season.Add(9, "Fall 1943")
        Season.Add(10, "Winter 1943")
        Season.Add(11, "Spring 1944")
        Season.Add(12, "Summer 1944")
        Season.Add(13, "Fall 1944")
        Season.Add(14, "Winter 1944")
        Season.Add(15, "Spring 1945")

        Return Season

    End Function

End Module
