' Stands in for DevExpress, which no registry serves: the types and members the program uses, as plain WinForms.
