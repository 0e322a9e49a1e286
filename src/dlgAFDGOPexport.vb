''' <summary>
''' Pairs with the designer partial, which declares all controls and layout.
''' </summary>
Friend Class dlgAFDGOPexport

End Class
