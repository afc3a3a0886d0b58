''' <summary>
''' Holds one module-wide string shared across the program, starting empty.
''' </summary>
Module mGeneral

    Friend stselectedAPI As String = String.Empty


End Module
