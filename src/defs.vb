' Fixed choice lists for body shape (shoulders, hips, thighs), jacket and trouser cuts, and shirt
' sizes. Each is a public array of cListItem pairs, each pair a label and an integer code. Every
' list starts with "<Indéfini>" at code 0 and numbers the rest consecutively, so an item's array
' index equals its code.
Imports Syvoza.slTools

Public Module defs

  Public EpauleList As cListItem() = New cListItem() {New cListItem("<Indéfini>", 0), New cListItem("Etroite", 1), New cListItem("Classique", 2), New cListItem("Large", 3)}
  Public BassinList As cListItem() = New cListItem() {New cListItem("<Indéfini>", 0), New cListItem("Mince", 1), New cListItem("Classique", 2), New cListItem("Large", 3)}

  Public CuisseList As cListItem() = New cListItem() {New cListItem("<Indéfini>", 0), New cListItem("Mince", 1), New cListItem("Classique", 2), New cListItem("Large", 3)}
  ''' <summary>
  ''' The two jacket lists hold the same entries but are separate arrays, as are the two trouser
  ''' lists.
  ''' </summary>
  Public CoupeVeste1Liste As cListItem() = New cListItem() {New cListItem("<Indéfini>", 0), New cListItem("London", 1), New cListItem("Napoli", 2), New cListItem("Tokyo", 3), New cListItem("Paris", 4), New cListItem("New-York", 5)}
  Public CoupeVeste2Liste As cListItem() = New cListItem() {New cListItem("<Indéfini>", 0), New cListItem("London", 1), New cListItem("Napoli", 2), New cListItem("Tokyo", 3), New cListItem("Paris", 4), New cListItem("New-York", 5)}
  Public CoupePantalonListe As cListItem() = New cListItem() {New cListItem("<Indéfini>", 0), New cListItem("Anthony drop 7", 1), New cListItem("P 10 slim", 2), New cListItem("Manota", 3)}
  Public CoupePantalon2Liste As cListItem() = New cListItem() {New cListItem("<Indéfini>", 0), New cListItem("Anthony drop 7", 1), New cListItem("P 10 slim", 2), New cListItem("Manota", 3)}
  ''' <summary>
  ''' Letter sizes take codes 1 to 7 and collar sizes follow from 8. So "37" is code 8 and "45" is
  ''' code 16: the code is the collar size minus 29.
  ''' </summary>
  Public TailleChemiseList As cListItem() = New cListItem() {New cListItem("<Indéfini>", 0), New cListItem("S", 1), New cListItem("M SLIM", 2), New cListItem("L SLIM", 3), New cListItem("M REG", 4), New cListItem("L REG", 5), New cListItem("XL", 6), New cListItem("XXL", 7), New cListItem("37", 8), New cListItem("38", 9), New cListItem("39", 10), New cListItem("40", 11), New cListItem("41", 12), New cListItem("42", 13), New cListItem("43", 14), New cListItem("44", 15), New cListItem("45", 16)}

End Module
