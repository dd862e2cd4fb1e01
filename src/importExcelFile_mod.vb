' Keeps a private EPPlus worksheet reference shared within the module.
Imports OfficeOpenXml

Module importExcelFile_mod
    Private workSheet As ExcelWorksheet
End Module
