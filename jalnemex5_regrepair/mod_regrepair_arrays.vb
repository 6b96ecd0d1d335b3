Option Explicit On

''' <summary>
''' Declares two groups of eight public ArrayLists that the whole program shares, each created empty
''' when the module is first used. The second group repeats the first group's suffixes (Data, Keys,
''' Values, Description, Threat, Status, Hash, Category) under a Category_Ignored_ prefix, so code
''' that fills one set can keep the other in step.
''' </summary>
Module mod_regrepair_arrays

    Public Category_Data As New Collections.ArrayList
    Public Category_Keys As New Collections.ArrayList
    Public Category_Values As New Collections.ArrayList
    Public Category_Description As New Collections.ArrayList
    Public Category_Threat As New Collections.ArrayList
    Public Category_Status As New Collections.ArrayList
    Public Category_Hash As New Collections.ArrayList
    Public Category_Category As New Collections.ArrayList

    Public Category_Ignored_Data As New Collections.ArrayList
    Public Category_Ignored_Keys As New Collections.ArrayList
    Public Category_Ignored_Values As New Collections.ArrayList
    Public Category_Ignored_Description As New Collections.ArrayList
    Public Category_Ignored_Threat As New Collections.ArrayList
    Public Category_Ignored_Status As New Collections.ArrayList
    Public Category_Ignored_Hash As New Collections.ArrayList
    Public Category_Ignored_Category As New Collections.ArrayList

End Module
