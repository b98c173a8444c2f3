Option Strict Off
Option Explicit On
''' <summary>
''' This module holds the built-in French and English interface texts and the array the screens read
''' from. A text is found only by its position, so one position carries the same message in both
''' languages.
''' </summary>
Module ModLangages
    ' --------------------------------
    ' version Française
    ' --------------------------------
    Public TabLangCur() As String
    ''' <summary>
    ''' TabLangCurSave has no initializer, so it is Nothing until code assigns it. SetLang never
    ''' reads or writes it, so changing the language leaves whatever it holds as it was.
    ''' </summary>
    Public TabLangCurSave() As String
    ''' <summary>
    ''' intLgTabLangCur starts at 0, as every Integer field does in VB. SetLang does not update it,
    ''' so it does not follow the length of TabLangCur by itself. Code that needs the real upper
    ''' index of the current texts can get it from UBound(TabLangCur) once SetLang has run with 1 or
    ''' 2.
    ''' </summary>
    Public intLgTabLangCur As Integer

    ''' <summary>
    ''' TabLangFra and TabLangEng are parallel, starting at index 0: entry k of one must translate
    ''' entry k of the other. Adding, removing or moving an entry shifts every index after it, so
    ''' each change has to be made at the same position in both arrays. Empty strings and repeated
    ''' texts such as " combattants" each hold their own index and cannot be dropped or merged.
    ''' Texts that begin or end with a space are pieces of a longer message, as in " combattants"
    ''' after a count, so those spaces must stay.
    ''' </summary>
    Public TabLangFra() As String = {"DortaTro Enregistrements des athlètes", _
"Fichier", _
"Options", _
"Nouveau", _
"Ouvrir", _
"Fermer", _
"Types de tableaux", _
"Edition", _
"Supprimer", _
"Enregistrer", _
"Annuler", _
"Tri", _
"Refaire", _
"Voir", _
"Sauve", _
"Remet", _
"Nom de fichier de la catégorie", _
" combattants", _
" combattants", _
" combattants", _
" combattants", _
"Pour 6 combattants", _
" combattants", _
" combattants", _
" combattants", _
" combattants", _
"Poule de 2", _
"Poule de 3", _
"Poule de 4", _
"Poule de 5", _
"Poule de 6", _
"2 poules de 3", _
" Tableau repêchage simple", _
" Tableau repêchage double", _
" Tableau repêchage intégral", _
"Catégorie :", _
"Catégorie", _
" combattants - double repêchage", _
"TABLEAU", _
"VA", _
"VB", _
"VC", _
"VD", _
"1ER", _
"Feuille 1/2", _
"Repêchage du ¼ de tableau A", _
"Repêchage du ¼ de tableau B", _
"Repêchage du ¼ de tableau C", _
"Repêchage du ¼ de tableau D", _
"Finaliste du ½ tableau C/D", _
"Finaliste du ½ tableau A/B", _
"3E", _
"CLASSEMENT", _
"2E", _
"5E", _
"Feuille 2/2", _
"VAINQUEUR", _
"¼ tableau A", _
"¼ tableau B", _
"¼ tableau C", _
"¼ tableau D", _
" combattants - double repêchage", _
" combattants - repêchage intégral", _
"Entrez le nom public de la catégorie", _
"Le fichier ", _
" Existe déjà. Ecraser ?", _
"Fichier ", _
" créé !", _
"Création de fichier annulée !", _
"Pas de répertoire ", _
" présent sur c: !", _
"Pas de lecteur 'c:' sur cet ordinateur !", _
" ne se trouve pas dans ce répertoire", _
"Entrez le titre de la compétition", _
"Repêchage Intégral", _
"Tableau fédéral", _
" combattants – double repêchage", _
" combattants - repêchage intégral", _
"Titre de la compétition", _
" combattants – simple repêchage", _
" combattants - repêchage intégral", _
" combattants - Tableau fédéral", _
"Voir Essai", _
"Dernier tri Sauvé", _
"Voir Sauvé", _
" combattants – double repêchage", _
"Repêchage du 1/2 tableau A", _
"Repêchage du 1/2 tableau B", _
" combattants – simple repêchage", _
" combattants - Tableau fédéral", _
" combattants - double repêchage", _
"Nom - zone - club", _
"Pause", _
"Ordre des matches : ", _
"Tableau final", _
"Optionel", _
"", _
"", _
"", _
"Optionel", _
"Créez d'abord un nom de Catégorie dans le menu Fichier-Nouveau.", _
"Importer fichier Excel", _
"Importation à partir d'Excel", _
"Il ne s'agit probablement pas d'une source de données standard. Vérifiez qu'un en-tête de colonne contient la chaîne 'NOM'.", _
"Nom", _
"64 max. atteint !", _
"Pays", _
"Grade", _
"Prénom", _
"Club", _
"Ligue", _
"Zone", _
"Place", _
"Les en-têtes de champs doivent comporter dans leur libellé la sous-chaîne recherchée exp :", _
"Si l'entête est 'Le nom du combattant' et l'entête recherché 'Nom'", _
"la recherche aboutit et le contenu du champ est importé.", _
"La recherche des en-têtes de champs s'effectue de la manière suivante :", _
"La présence d'un en-tête de champ comportant la chaîne 'Nom' est OBLIGATOIRE", _
"Cinq autres en-têtes de champ sont recherchés mais FACULTATIFS :", _
"- 'Prénom'", _
"- 'Pays' ou 'Zone' ou 'L1'", _
"- 'Place' ou 'RK' ou 'PI'", _
"- 'Ligue' ou 'L2", _
"- 'Club' ou L3", _
"- 'Grade' ou 'L4'", _
"", _
"", _
"", _
"", _
"Excel est absent !", _
"", _
"", _
"Aide", _
"Verrouille", _
"&Déverrouillage du tri et réinitialisation", _
"Tableau", _
"--- Repêchage ---", _
"Patientez...", _
"Classement : click sur 'CLASS'", _
"Transfert des noms par Double-Click", _
"Affichage du score", _
"Entier", _
"Décimal", _
"Efface", _
"Quitter", _
"Médical", _
"Forfait", _
"Hansokumake direct", _
"Décision", _
"Inverse affichage", _
"Désigne le vainqueur", _
"Numéro de match", _
"Chrono Osaekomi Rouge", _
"Chrono Osaekomi Bleu", _
"Chrono principal", _
"Chrono médical Rouge", _
"Chrono médical Bleu", _
"Double-Clic pour éditer le nom", _
"Feuille de match simple", _
"Pénalité", _
"Maintenant il faut donner un nom de fichier à la catégorie", _
"Spécifiez le type de tableau SVP", _
"ROUGE", _
"BLEU", _
" + DE IPPONS", _
"EGALITE", _
"Acquis par ", _
"Type de compétition", _
"Nombre de juges", _
"En cas d'égalité", _
"Bleus commencent", _
"Rouges commencent", _
"Notes extrêmes", _
"Enlevées", _
"Gardées", _
"Nombre de séries", _
"séries", _
"Les Rouges à la droite de l'arbitre central", _
"A droite", _
"A gauche", _
"Temps de combat", _
"minute", _
"minutes", _
"secondes", _
"Autre en secondes exp.  6 min = 360", _
"1   mn 30 sec", _
"Judogi bleu", _
"Ceinture rouge", _
"Temps d'immobilisation", _
"A propos de DortaTro", _
"DortaTro est un logiciel créé par Jean Dupont", _
"Se présentent ", _
"Se préparent", _
"--- FINALE ---", _
"--- DEMI-FINALE ---", _
"--- 1/4 FINALE ---", _
"--- PLACE DE 3E ---", _
"Vous allez devoir initialiser une catégorie !", _
"4 - Dernière étape", _
"Vous pouvez maintenant entrer des noms. Pour une liste de noms vous pouvez tapez la touche 'RETURN' après chaque entrée.", _
"Confirmez-vous que vous allez tout initialiser ?", _
"Exporter (copie) vers...", _
"AJOUT", _
" + AVANTAGES", _
"", _
"Enregistre sur le réseau...", _
"Création d’un fichier chp", _
"Essai", _
"Cliquer ici pour tester une version complète hormis les possibilités d'impression et d’exportation des tableaux.", _
"Le nom de l’utilisateur enregistré", _
"Pas de possibilité de visualisation/impression des tableaux en mode Essai", _
"Mise à jour des licences", _
"Pour obtenir des licences supplémentaires", _
"Vous devez entrer les numéros de série des licences", _
"Procurez-vous les numéros de série et relancez le programme !", _
"Exemplaire personnel appartenant à ", _
"Testeur", _
"Ouvrir en réseau", _
"Licences", _
"La période d'essai est terminée", _
"Fusion avec…", _
"Fusion effectuée !", _
"Sélectionnez le fichier à fusionner", _
"Echec : les deux fichiers n’ont pas le même tirage", _
"Problème de connexion avec le fichier", _
"Temps médical", _
"Trop de concurrents !", _
"0 concurrent !", _
"Abandon", _
"Tenue", _
"Avantage décisif", _
"Ce fichier n'est pas un fichier .chp valide. Continuer ?", _
"Autre", _
"Charger une autre langue", _
"version", _
"Français interne", _
"Anglais interne", _
"Problème de communication avec le réseau.", _
"Le fichier 'prp' est sauvegardé sur le bureau sous le nom :", _
"Le fichier 'chp' est sauvegardé sur le bureau sous le nom :", _
"Recherche le réseau…", _
"Combattant Rouge", _
"Combattant Bleu", _
"Combattant Blanc", _
"Personne", _
"Voulez-vous enregistrer le fichier en cours ?", _
"Confirmez la suppression de ", _
" éléments de la liste SVP !", _
"Suppression annulée !", _
"Rechercher ", _
" sur le réseau ?", _
"Relation Grade-Championnat", _
"Entête de rapport", _
"Pied de page du rapport", _
" matches", _
" poules de", _
" élimination directe", _
" puis tab", _
" total =", _
" poule de", _
"Ordre des priorités du classement : ", _
"1 - Nombre de victoires", _
"2 - En cas d'égalité de victoires entre deux combattants, le vainqueur de leur rencontre", _
"3 - En cas d'égalité  de victoires et équivalences croisées dans les duels, le nombre de Full Ippon (Fighting)", _
"4 - En cas d'égalité de victoires et de Full Ippon (Fighting), le nombre de points", _
"", _
"", _
""}

    ' --------------------------------
    ' version Anglaise
    ' --------------------------------
    Public TabLangEng() As String = {"DortaTro Recordings", _
"File", _
"Options", _
"New", _
"Open", _
"Close", _
"Competition sheets", _
"Edit", _
"Delete", _
"Save", _
"Cancel", _
"Sort", _
"Redo", _
"Show", _
"Save", _
"Retrieve", _
"File's name of the Category", _
" contestants", _
" contestants", _
" contestants", _
" contestants", _
" contestants", _
" contestants", _
"  contestants", _
"  contestants", _
" contestants", _
"Pool of 2", _
"Pool of 3", _
"Pool of 4", _
"Pool of 5", _
"Pool of 6", _
"Two pools of 3", _
" Single repechage system", _
" Double repechage system", _
" Full repechage system", _
"Category:", _
"Category", _
" competitors - Double repechage system", _
"MAIN", _
"WA", _
"WB", _
"WC", _
"WD", _
"1st", _
"Page 1/2", _
"Repechage ¼ of table A", _
"Repechage ¼ of table B", _
"Repechage ¼ of table C", _
"Repechage ¼ of table D", _
"Finalist of the ½ table C/D", _
"Finalist of the ½ table A/B", _
"3rd", _
"CLASSIFICATION", _
"2nd", _
"5th", _
"Page 2/2", _
"WINNER", _
"¼ table A", _
"¼ table B", _
"¼ table C", _
"¼ table D", _
" competitors - Double repechage system", _
" competitors - Full repechage system", _
"Enter the public name of the category", _
"The file ", _
" Already exist. Delete? ", _
"File ", _
" created!", _
"File's creation cancelled!", _
"No directory ", _
" existing on c:", _
"None drive 'c:' on this computer", _
" is not in this directory", _
"Enter a title for this event", _
"Full Repêchage system", _
"Standard sheet", _
" competitors - Double repechage system", _
" competitors - Full repechage system", _
"Event's title", _
" competitors - Single repechage system", _
" competitors - Full repechage system", _
" competitors - Standard sheet", _
"See Test", _
"Last recorded Sort", _
"See Saved", _
" competitors - Double repechage system", _
"Repechage 1/2 table A", _
"Repechage 1/2 table B", _
" competitors - Single repechage system", _
" competitors - Standard sheet", _
" competitors - Double repechage system", _
"Name – area - club", _
"Pause", _
"Matches order: ", _
"Table final", _
"Optional", _
"", _
"", _
"", _
"Optional", _
"Create a Category's name in the File menu first.", _
"Import Excel file", _
"Importation from Excel", _
"It is not probably a standard data source. Check if a header's field includes the string 'NAME '", _
"Name", _
"64 max reached!", _
"Country", _
"Grade", _
"First name", _
"Club", _
"League", _
"Area", _
"Place", _
"The fields's headers have to include in their string the sought-after sub-string for example:", _
"If the  field's header is 'The Name of the fighter' and 'Name' searched,", _
"the research succeeds and the content of the field is imported.", _
"The research of the fields's headers is made in the following way:", _
"The presence of a field's header that include the chain 'Name' is OBLIGATORY", _
"Five other fields's headers are sought-after but FACULTATIVE:", _
"- 'Forename'", _
"- 'Country' or 'Zone' or 'L1':", _
"- 'Place' ou 'RK' or 'PI'", _
"- 'League' or 'L2'", _
"- 'Club' or 'L3'", _
"- 'Rank' or 'L4'", _
"", _
"", _
"", _
"", _
"Excel is absent!", _
"", _
"", _
"Help", _
"Lock on", _
"&Unlocking sort and initialization", _
"Table", _
"--- Repechage ---", _
"Wait...", _
"Classification: click on 'CLASS'", _
"Names's transfer by Double-Click", _
"Score display", _
"Integer", _
"Decimal", _
"Clear", _
"Quit", _
"Medical", _
"Forfeit, Withdrawal", _
"Hansokumake direct", _
"Decision", _
"Inverse display", _
"Show winner", _
"Match number", _
"Timer Osaekomi Red", _
"Timer Osaekomi Blue", _
"Main timer", _
"Medical timer Red", _
"Medical timer Blue", _
"Double-click for edit the name", _
"Only match form-sheet", _
"Penalty", _
"Now it is necessary to give a file name to the category", _
"Specify the type of table PLEASE", _
"RED", _
"BLUE", _
" MOST IPPONS", _
"EQUALITY", _
"Obtained by ", _
"Competition type", _
"Judges's number", _
"In the event of equality ", _
"Blues starts first", _
"Reds starts first", _
"Extreme notes", _
"Take away", _
"Preserved", _
"Number of series", _
"Series", _
"Reds with the right-hand side of the Mat referee", _
"On the right", _
"On the left", _
"Combat duration", _
"minute", _
"minutes", _
"seconds", _
"Other (in seconds) ex. 6 min = 360", _
"1   mn 30 sec", _
"Blue judogi", _
"Red belt ", _
"Osaekomi duration", _
"About DortaTro", _
"DortaTro is has software created by Jean Dupont", _
"Called", _
"Get ready", _
"--- FINAL ---", _
"--- SEMIFINAL ---", _
"--- 1/4 FINAL ---", _
"--- PLACE 3RD ---", _
"You will have to initialize a category!", _
"4 - last step", _
"You can now to input the names. For a list of names you can use key 'RETURN' after each entry.", _
"Do you confirm that you want initialize all?", _
"Export ( copy ) towards...", _
"ADD", _
" + ADVANTAGES", _
"", _
"Record on the network...", _
"Create a chp file ", _
"Try", _
"Click here for testing a working version except printing and export possibilities.", _
"Recorded user's name", _
"Sorry, No showing-printing possibilities for sheets in Try mode.", _
"Licences's update", _
"To obtain additional licences", _
"You must enter the serial numbers of the licences. ", _
"Get the serial numbers and start again the program! ", _
"Personal copy belonging to ", _
"Tester", _
"Open with network", _
"Licenses", _
"The testing period is finished", _
"Fusion with…", _
"Fusion done!", _
"Select the file to merge", _
"Abort:  the files don't have the same initial drawing.", _
"Problem of connection with the file.", _
"Medical time", _
"Too many competitors!", _
"0 competitor !", _
"Abandon", _
"Attire", _
"Decisive advantage", _
"This file is not a valid .chp's file. Continue?", _
"Other", _
"Load another language", _
"release", _
"French built-in", _
"English built-in", _
"Connexion problem with the network.", _
"The file 'prp' is saved on the desktop with the name:", _
"The file 'chp' is saved on the desktop with the name:", _
"Search the network…", _
"Combatant Red", _
"Combatant Blue", _
"Combatant White", _
"Nobody", _
"Do you want to save the file in progress?", _
"Confirm deleting of ", _
" elements of the list please!", _
"Deleting canceled!", _
"Search ", _
" on the network?", _
"Grade-Championship Relation", _
"Header of report", _
"Foot page of report", _
" matches", _
" tab of", _
" direct elimination", _
" then tab", _
" total =", _
" table of", _
"Ranking priorities order:", _
"1 - Number of victories", _
"2 - In case of equal victories between two combatants, the winner of their encounter", _
"3 - In case of equal victories and cross-equivalence in the duels, the number of Full Ippon (Fighting)", _
"4 - In case of equal victories and Full Ippon (Fighting), the number of points", _
"", _
"", _
""}


    ''' <summary>
    ''' n picks the language: 1 French, 2 English. Any other value changes nothing, so TabLangCur
    ''' and gLangueCur keep what they held before (Nothing and the previous number on a first call).
    ''' </summary>
    Public Sub SetLang(ByVal n As Byte)
        ' n is a Byte, so it can never be negative. With Option Strict Off, a caller may pass an
        ' Integer and VB narrows it implicitly; under default overflow checking, a value above 255
        ' throws OverflowException at the call, before this Select runs. There is no Case Else, so
        ' 0 and 3 through 255 skip both branches silently, with no error.
        Select Case n
            ' After this branch, TabLangCur(k) reads TabLangFra(k). For example, TabLangCur(1)
            ' gives "Fichier" and TabLangCur(3) gives "Nouveau". Screens can therefore fetch a
            ' text by the same fixed index whatever the language.
            Case 1
                ' Only the array reference is assigned, with no copy. TabLangCur and TabLangFra
                ' are then the same array, so writing an element through TabLangCur changes the
                ' built-in French text until the program restarts.
                TabLangCur = TabLangFra
                ' Set together with the array so the language number and the texts in use stay in
                ' step.
                gLangueCur = 1
            ' After this branch, the same indexes read the English array, so TabLangCur(1) gives
            ' "File" and TabLangCur(3) gives "New". Switching from 1 to 2 only points TabLangCur
            ' at the other array. Edits made earlier through TabLangCur while French was active
            ' stay in TabLangFra and come back if SetLang(1) is called again.
            Case 2 ' English
                ' Same sharing as for French: TabLangCur becomes TabLangEng itself.
                TabLangCur = TabLangEng
                ' gLangueCur is written only in these two branches, so after any call it holds 1
                ' or 2, matching the array TabLangCur points to. A call with another value leaves
                ' both the number and the array unchanged.
                gLangueCur = 2
        End Select
    End Sub

End Module
