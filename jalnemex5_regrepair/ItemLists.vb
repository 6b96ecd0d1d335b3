' Sixteen shared ArrayLists that any code in the project can fill or read, acting as global state.
Imports ddx.functions

Module ItemLists
    ''' <summary>
    ''' Each list starts empty and holds untyped Object items, so readers must cast entries back.
    ''' </summary>
    Public FirstList As New ArrayList, SecondList As New ArrayList, ThirdList As New ArrayList, FourthList As New ArrayList, FifthList As New ArrayList
    Public SixthList As New ArrayList, SeventhList As New ArrayList, EighthList As New ArrayList, NinthList As New ArrayList, TenthList As New ArrayList
    Public EleventhList As New ArrayList, TwelfthList As New ArrayList
    Public ThirteenthList As New ArrayList, FourteenthList As New ArrayList, FifteenthList As New ArrayList, SixteenthList As New ArrayList
End Module
