' Holds the data of a Windows form: two fixed Integer lookup tables, a String grid for results,
' and the form's construction and disposal. The tables are linked: for each row of
' TABINT32AvanceText, TbDestDuDblClic pairs each of the row's first two values with its third. For
' example, row {1, 2, 33, 122, 0} gives the pairs {1, 33} and {2, 33}. Option Strict Off allows
' implicit narrowing conversions and late binding throughout the class.
Option Strict Off
Option Explicit On
Partial Public Class FormTABINT32
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Container for designer components; it stays Nothing when none are added, which Dispose
	''' checks for.
	''' </summary>
	Private components As System.ComponentModel.IContainer

	' Création de 2 tableaux Integer et 1 tableau String
	' Le 1er est un tableau à 2 dimensions de 35 lignes et 5 colonnes (c'est TABINT32AvanceText (ligne, colonne))
	Protected TABINT32AvanceText(,) As Integer = { _
		{1, 2, 33, 122, 0}, _
		{3, 4, 34, 123, 0}, _
		{5, 6, 35, 124, 0}, _
		{7, 8, 36, 125, 0}, _
		{9, 10, 37, 126, 0}, _
		{11, 12, 38, 127, 0}, _
		{13, 14, 39, 128, 0}, _
		{15, 16, 40, 129, 0}, _
		{17, 18, 41, 130, 0}, _
		{19, 20, 42, 131, 0}, _
		{21, 22, 43, 132, 0}, _
		{23, 24, 44, 133, 0}, _
		{25, 26, 45, 134, 0}, _
		{27, 28, 46, 135, 0}, _
		{29, 30, 47, 136, 0}, _
		{31, 32, 48, 137, 0}, _
		{33, 34, 49, 138, 0}, _
		{35, 36, 50, 139, 0}, _
		{37, 38, 51, 140, 0}, _
		{39, 40, 52, 141, 0}, _
		{41, 42, 53, 142, 0}, _
		{43, 44, 54, 143, 0}, _
		{45, 46, 55, 144, 0}, _
		{47, 48, 56, 145, 0}, _
		{49, 50, 57, 146, 64}, _
		{51, 52, 58, 147, 65}, _
		{53, 54, 59, 148, 66}, _
		{55, 56, 60, 149, 67}, _
		{64, 65, 68, 153, 0}, _
		{66, 67, 70, 154, 0}, _
		{57, 58, 61, 150, 71}, _
		{59, 60, 62, 151, 69}, _
		{68, 69, 72, 155, 0}, _
		{70, 71, 73, 156, 0}, _
		{61, 62, 63, 152, 0}}

	' Le 2ème est un tableau à 2 dimensions de 70 lignes (c'est TbDestDuDblClic(ligne,destinataires)
	Dim TbDestDuDblClic(,) As Integer = { _
		{1, 33}, {2, 33}, _
		{3, 34}, {4, 34}, _
		{5, 35}, {6, 35}, _
		{7, 36}, {8, 36}, _
		{9, 37}, {10, 37}, _
		{11, 38}, {12, 38}, _
		{13, 39}, {14, 39}, _
		{15, 40}, {16, 40}, _
		{17, 41}, {18, 41}, _
		{19, 42}, {20, 42}, _
		{21, 43}, {22, 43}, _
		{23, 44}, {24, 44}, _
		{25, 45}, {26, 45}, _
		{27, 46}, {28, 46}, _
		{29, 47}, {30, 47}, _
		{31, 48}, {32, 48}, _
		{33, 49}, {34, 49}, _
		{35, 50}, {36, 50}, _
		{37, 51}, {38, 51}, _
		{39, 52}, {40, 52}, _
		{41, 53}, {42, 53}, _
		{43, 54}, {44, 54}, _
		{45, 55}, {46, 55}, _
		{47, 56}, {48, 56}, _
		{49, 57}, {50, 57}, _
		{51, 58}, {52, 58}, _
		{53, 59}, {54, 59}, _
		{55, 60}, {56, 60}, _
		{57, 61}, {58, 61}, _
		{59, 62}, {60, 62}, _
		{61, 63}, {62, 63}, _
		{64, 68}, {65, 68}, _
		{66, 70}, {67, 70}, _
		{68, 72}, {69, 72}, _
		{70, 73}, {71, 73}}

	' Le 3ème est un tableau String à 2 dimensions de 36 lignes et 4 colonnes (c'est TABINT32Rresults (ligne, colonne))
	Public TABINT32Rresults(35, 3) As String

	''' <summary>
	''' Field initializers for the three arrays run before this body, so the tables are filled
	''' before the controls are built.
	''' </summary>
	Public Sub New()
		InitializeComponent()
	End Sub

	<System.Diagnostics.DebuggerNonUserCode()> Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		Try
			' Managed components are released only on an explicit dispose, not during
			' finalization.
			If disposing AndAlso components IsNot Nothing Then
				components.Dispose()
			End If
		Finally
			' In Finally so the base form is disposed even if releasing the components throws.
			MyBase.Dispose(disposing)
		End Try
	End Sub
End Class
