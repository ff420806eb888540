''' <summary>
''' Holds four shared ArrayLists that start empty and last the whole run.
''' </summary>
Module modulechemdesigner
    Public arrchemdesitem As New ArrayList
    Public arrchemdesgcitem As New ArrayList
    Public arrlabelchemdesitems As New ArrayList
    Public arrchemdesselectgraphics As New ArrayList
End Module
