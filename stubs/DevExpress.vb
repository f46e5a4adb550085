' Stand-in: the grid suite's enums that the Designer file names, with the members it uses.
Namespace DevExpress.Utils

   Public Enum WordWrap
      NoWrap
   End Enum

   ' Default, the value of an option left unset, is not used by the files.
   Public Enum DefaultBoolean
      [Default]
      [False]
   End Enum

End Namespace

Namespace DevExpress.XtraGrid

   Public Enum ColumnFilterMode
      DisplayText
   End Enum

End Namespace
