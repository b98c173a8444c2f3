''' <summary>
''' Holds the interface text for both built-in languages and the current choice between them. The
''' rest of the program reads its text through TabLangCur and gLangueCur, not through the language
''' tables directly.
''' </summary>
Module ModLangages
    ''' <summary>
    ''' TabLangCur is Nothing until SetLang has been called with 1 or 2, so reading an entry before
    ''' that throws a NullReferenceException. Once set, it refers to the same array as TabLangFra or
    ''' TabLangEng, not to a copy. Writing an entry through TabLangCur therefore changes the
    ''' built-in table itself. SetLang never assigns TabLangCurSave.
    ''' </summary>
    Public TabLangCur() As String, TabLangCurSave() As String
    ''' <summary>
    ''' SetLang never assigns this field, so switching between the French and English tables leaves
    ''' it unchanged. As an Integer field it starts at 0. Any width it records is kept apart from
    ''' the arrays themselves, so it is not tied to TabLangCur.Length.
    ''' </summary>
    Public intLgTabLangCur As Integer ' Largeur du tableau langue courante
    ''' <summary>
    ''' An Integer field starts at 0, so gLangueCur is 0, which names neither language, until
    ''' SetLang succeeds. Code that branches on 1 or 2 sees neither case before then.
    ''' </summary>
    Public gLangueCur As Integer  ' no de la langue courante: 1:Francais, 2:Anglais
    
    ''' <summary>
    ''' French interface text, read by index through TabLangCur once SetLang(1) has run; for
    ''' example, index 1 gives "Fichier" and index 37 gives " combattants - double repêchage". The
    ''' same text can sit at several indices, such as the double-repêchage suffix, which appears
    ''' more than once. Each index is its own slot, so removing or merging an entry would shift
    ''' every later index and break callers. Entries starting with a space are meant to follow other
    ''' text, as in a count joined before index 37. The array ends with an empty string.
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
                                     "Pour 2 combattants", _
                                     "Pour 3 combattants", _
                                     "Pour 4 combattants", _
                                     "Pour 5 combattants", _
                                     "Pour 6 combattants", _
                                     "Pour 7 et 8 combattants", _
                                     "Pour 9 à 16 combattants", _
                                     "Pour 17 à 32 combattants", _
                                     "Pour 33 à 64 combattants", _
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
                                     "Le fichier", _
                                     " Existe déjà. Ecraser ?", _
                                     "Fichier", _
                                     " créé !", _
                                     "Création de fichier annulée !", _
                                     "Pas de répertoire", _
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
                                     "Ordre des matches :", _
                                     "Tableau final", _
                                     "Optionnel", _
                                     " combattants", _
                                     "Règlement FIJ", _
                                     "Réglement FFJDA 2008", _
                                     "Pause avant le match suivant", _
                                     "Créez d'abord un nom de Catégorie dans le menu Fichier-Nouveau.", _
                                     "Importer fichier Excel", _
                                     "Importation à partir d'Excel", _
                                     "Il ne s'agit probablement pas d'une source de données standard. Vérifiez qu'un en-tête de colonne contient la chaîne 'NOM'.", _
                                     "Nom", _
                                     "128 max. atteint !", _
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
                                     "Chrono médical Blanc", _
                                     "BLANC", _
                                     "Pas de sélection !", _
                                     "Double-clic sur la sélection SVP", _
                                     "Excel est absent !", _
                                     "Cocher les sélections SVP", _
                                     " + DE PARTIES", _
                                     "Aide", _
                                     "Verrouiller", _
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
                                     " HIKIWAKE ", _
                                      "Acquis par", _
                                      "Type de compétition", _
                                      "Nombre de juges", _
                                      "En cas d'égalité", _
                                      "Bleus commencent", _
                                      "Rouges commencent", _
                                      "Notes extrêmes", _
                                      "Enlevées", "Gardées", _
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
                                      "DortaTro est un logiciel créé par Marc Dubois", _
                                      "Se présentent", _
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
                                      "Gestion de la liste", _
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
                                      "Exemplaire personnel appartenant à", _
                                      "Testeur", _
                                      "Ouvrir en réseau", _
                                      "Licences", _
                                      "La période d'essai est terminée", _
                                      "Fusion avec…", _
                                      "Fusion effectuée !", _
                                      "Sélectionnez le fichier à fusionner", _
                                      "Echec : les deux fichiers n’ont pas le même tirage", _
                                      "Problème de connexion avec le fichier ", _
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
                                      "Confirmez la suppression de", _
                                      " éléments de la liste SVP !", _
                                      "Suppression annulée !", _
                                      "Rechercher", _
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
                                      "Priorités du classement :", _
                                      "1 - Nombre de victoires", _
                                      "2 - Le nombre de Full Ippon (Fighting),", _
                                      "3 - Le nombre de points,", _
                                      "4 - Quand deux combattants sont à égalité de victoires et de points, le vainqueur de leur rencontre.", _
                                      "Sons", _
                                      "Pas de sons", _
                                      " avec le 1er et le 2ème de chaque poule", _
                                      " avec le vainqueur de chaque poule", _
                                      "Valide et quitte", _
                                      "Annule et quitte", _
                                      "Tableau de poules", _
                                      "Options du tirage", _
                                      "Répartition", _
                                      "Tient compte des têtes de séries et de la provenance des combattants", _
                                      "Aléatoire", _
                                      "Tirage au sort aléatoire", _
                                      "Inchangé", _
                                      "Laisse le tableau des inscrits inchangé (par ex. lorsque le tirage au sort a été effectué à l'extérieur de DortaTro)", _
                                      "Importation d'Excel vers DortaTro", _
                                      "Importation par lots d'Excel vers DortaTro", _
                                      "Importation FFJDA d'Excel vers DortaTro", _
                                      "Importation FFJDA par lots  d'Excel vers DortaTro", _
                                      "Discipline", _
                                      "Tirage", _
                                      "Nb combattants", _
                                      "Choix du repêchage", _
                                      "1/4 de finale", _
                                      "Intégral", _
                                      "Double", _
                                      "Simple", _
                                      "Chemin du dossier de stockage", _
                                      "Liste des fichiers créés", _
                                      "Tout sélectionner", _
                                      "Répartition", _
                                      "Aléatoire", _
                                      "Inchangé", _
                                      "Ouvrir le dossier de stockage ?", _
                                      "Impression des tableaux ?", _
                                      "Tableaux initiaux après tirage", _
                                      "Tableaux terminés", _
                                      "Sortie des fichiers en PDF", _
                                      "Recherche du dossier des fichiers CHP", _
                                      "Stats de la dernière compétition ?", _
                                      "Recherche des fichiers de type PrintPodiumFile.txt ou Classement.txt", _
                                      ""}

    ''' <summary>
    ''' English interface text. It must stay index for index in step with TabLangFra, because a
    ''' caller's index is used unchanged after SetLang swaps tables. Leading spaces and "&amp;"
    ''' access-key markers play the same role as in the French table. They need to sit in the same
    ''' entries here so that joined text and menu shortcuts still work after a switch. The last
    ''' element is an empty string, as in the French table, so both arrays end the same way.
    ''' </summary>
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
                                      "For 2 competitors", _
                                      "For 3 competitors", _
                                      "For 4 competitors", _
                                      "For 5 competitors", _
                                      "For 6 competitors", _
                                      "For 7 and 8 competitors", _
                                      "For 9 to 16 competitors", _
                                      "For 17 to 32 competitors", _
                                      "For 33 to 64 competitors", _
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
                                      "The file", _
                                      " Already exist. Delete?", _
                                      "File", _
                                      " created!", _
                                      "File's creation cancelled!", _
                                      "No directory", _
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
                                      "Matches order:", _
                                      "Table final", _
                                      "Optional", _
                                      " contestants", _
                                      "IJF rules", _
                                      "FFJDA 2008 rules", _
                                      "Break before next match", _
                                      "Create a Category's name in the File menu first.", _
                                      "Import Excel file", _
                                      "Importation from Excel", _
                                      "It is not probably a standard data source. Check if a header's field includes the string 'NAME '", _
                                      "Name", _
                                      "128 max reached!", _
                                      "Country", _
                                      "Grade", _
                                      "First name", _
                                      "Club", _
                                      "League", _
                                      "Area", _
                                      "Place", _
                                      "The fields's headers have to include in their string the sought-after sub-string for example:", _
                                      "If the  field's header is 'The Name of the fighter' and 'Name' searched", _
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
                                      "Medical timer White", _
                                      "WHITE", _
                                      "No selection!", _
                                      "Double-click on selection Please", _
                                      "Excel is absent!", _
                                      "Check selections Please", _
                                      " + PARTS", _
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
                                      "Forfeit", _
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
                                      " + IPPON", _
                                      " HIKIWAKE ", _
                                      "Obtained by", _
                                      "Competition type", _
                                      "Judges's number", _
                                      "In the event of equality", _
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
                                      "Red belt", _
                                      "Osaekomi duration", _
                                      "About DortaTro", _
                                      "DortaTro is has software created by Marc Dubois", _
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
                                      "List management", _
                                      "Record on the network...", _
                                      "Create a chp file", _
                                      "Try", _
                                      "Click here for testing a working version except printing and export possibilities.", _
                                      "Recorded user's name", _
                                      "Sorry? no showing-printing possibilities for sheets in Try mode.", _
                                      "Licences's update", _
                                      "To obtain additional licences", _
                                      "You must enter the serial numbers of the licences.", _
                                      "Get the serial numbers and start again the program!", _
                                      "Personal copy belonging to", _
                                      "Tester", _
                                      "Open with network", _
                                      "Licenses", _
                                      "The testing period is finished", _
                                      "Fusion with…", _
                                      "Fusion done!", _
                                      "Select the file to merge", _
                                      "Abort:  the files don't have the same initial drawing.", _
                                      "Problem of connection with the file ", _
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
                                      "Fighter Red", _
                                      "Fighter Blue", _
                                      "Combatant White", _
                                      "Nobody", _
                                      "Do you want to save the file in progress?", _
                                      "Confirm deleting of", _
                                      " Elements of the list please!", _
                                      "Deleting canceled!", _
                                      "Search", _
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
                                      "Ranking priorities:", _
                                      "1 - Number of victories", _
                                      "2 - The number of Full Ippon (Fighting)", _
                                      "3 - The number of points", _
                                      "4 - Between two combatants, the winner of their encounter.", _
                                      "Sound", _
                                      "No sound", _
                                      " with 1st and 2nd of each pool", _
                                      " with winner of each pool", _
                                      "Validate", _
                                      "Cancel and exit", _
                                      "Table of pools", _
                                      "Draw options", _
                                      "Distribution", _
                                      "Competitors of the same origin are automatically positioned away from each other, optional Seeded-priority prevails", _
                                      "Random", _
                                      "Random draw", _
                                      "Unchanged", _
                                      "The registration table is unchanged (to use when the draw has already been done outside of Dortatro)", _
                                      "Importation from Excel to DortaTro", _
                                      "Batch importation from Excel to DortaTro", _
                                      "FFJDA importation from Excel to DortaTro", _
                                      "Batch FFJDA importation from Excel to DortaTro", _
                                      "Discipline", _
                                      "Draw", _
                                      "Nb competitors", _
                                      "Repechage choice", _
                                      "1/4 final", _
                                      "Full", _
                                      "Double", _
                                      "Single", _
                                      "Storage folder path", _
                                      "List of files created", _
                                      "All select", _
                                      "Distribution", _
                                      "Random", _
                                      "Unchanged", _
                                      "Open the storage folder?", _
                                      "Print tables?", _
                                      "Starting tables after draw", _
                                      "Completed tables", _
                                      "Output PDF files", _
                                      "Folder search for CHP files", _
                                      "Last contest stats?", _
                                      "Search for type files PrintPodiumFile.txt or Ranking.txt", _
                                      ""}

    ''' <summary>
    ''' Selects the built-in language. 1 selects French and 2 selects English. n is a Byte, so any
    ''' value from 0 to 255 can be passed. There is no Case Else, so any value other than 1 or 2
    ''' leaves both TabLangCur and gLangueCur exactly as they were, with no error. A first call with
    ''' such a value therefore leaves TabLangCur as Nothing. This method only changes the two module
    ''' fields. Text already placed on forms or menus keeps the old language until the caller
    ''' assigns it again from TabLangCur. TabLangCurSave is not touched here.
    ''' </summary>
    Sub SetLang(ByVal n As Byte)
        ' The match is on the numeric value of n. Because the parameter is a Byte, a caller
        ' passing an Integer outside 0 to 255, such as 300, fails when that Integer is converted
        ' to Byte at the call. That happens before this Select runs, so neither table is touched.
        Select Case n
            ' French case. Tracing SetLang(1): TabLangCur then refers to TabLangFra, so
            ' TabLangCur(0) reads "DortaTro Enregistrements des athlètes" and TabLangCur(9) reads
            ' "Enregistrer". Calling SetLang(1) again only reassigns the same reference and the
            ' same number, so repeated calls give the same result.
            Case 1
                ' Reference assignment with no copy. Later reads through TabLangCur see any change
                ' made to TabLangFra, and the reverse also holds.
                TabLangCur = TabLangFra
                ' Set together with TabLangCur so that the language number always names the table
                ' TabLangCur points to. Updating only one of them would let code that branches on
                ' gLangueCur disagree with the text shown.
                gLangueCur = 1
            ' English case. Tracing SetLang(2) after SetLang(1): TabLangCur(1) changes from
            ' "Fichier" to "File", and TabLangCur(37) changes from " combattants - double
            ' repêchage" to " competitors - Double repechage system". A caller keeps the same
            ' index and gets the matching English text. In this table, indices 9 and 14 both read
            ' "Save", so their text alone cannot tell them apart.
            Case 2
                ' Reference assignment as in the French case. TabLangCur and TabLangEng are the
                ' same array from here on.
                TabLangCur = TabLangEng
                ' Keeps gLangueCur at 2 to match the English table just assigned, for code that
                ' chooses behaviour by language number instead of reading text.
                gLangueCur = 2
        End Select
    End Sub

End Module
