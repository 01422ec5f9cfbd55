''' <summary>
''' The lists that GUIPopulator.FillComboBox fills; the modules after Keyword are named as the
''' lookup columns they show.
''' </summary>
Friend Enum eModules
    Category
    Comparator
    Director
    SeriesParent
    Keyword
    Volume
    Collection
    Condition
    Medium
    Region
    Layer
    Colour
    VCodec
End Enum

Friend Enum eClipboardOperation
    Cut
    Copy
    Paste
    Undo
    Redo
End Enum
