/*
 * Holds the program's user-interface texts as two parallel string tables, one French and one
 * English, in a static class. Each slot carries a menu label, bracket or pool heading, dialog
 * message, Excel-import instruction, timer or score caption, or licence and network message. A
 * text is found by its position, so one index gives the same message in either language. No code
 * shown here picks a language or reads the tables; they are public static fields that any code can
 * use directly.
 */
using Microsoft.VisualBasic;
using System;
using System.Linq;
using IxtaZo.My.Resources;
using System.Windows.Forms;

namespace IxtaZo
{
    /// <summary>
    /// Being static, the class cannot be created or inherited. Both arrays are built by static
    /// field initializers, in their order of writing, before the class is first used.
    /// </summary>
    static  class ModLangDortaTro
    {
        /// <summary>
        /// French table: the meaning of each entry is fixed only by its index, so an entry must
        /// never be removed or moved. Repeated texts, such as several forms of " combattants -
        /// double repêchage" (some with an en dash, some with a hyphen), each fill their own slot.
        /// Empty strings fill slots too, and the table ends with two of them. Entries that start
        /// with a space, such as " créé !" or " Existe déjà. Ecraser ?", are sentence fragments.
        /// Their space is part of the text, so trimming it would run two words together.
        /// "&amp;Déverrouillage du tri et réinitialisation" holds a Windows Forms mnemonic. "Autre
        /// en secondes exp. 6 min = 360" is a worked example: 6 × 60 = 360 seconds.
        /// </summary>
        public static string[] TabLangFrançais = new string[]
		{"DortaTro Enregistrements des athlètes", "Fichier", "Options", "Nouveau", "Ouvrir", "Fermer", "Types de tableaux", "Edition", "Supprimer", "Enregistrer", "Annuler", "Tri",
            "Refaire", "Voir", "Sauve", "Remet", "Nom de fichier de la catégorie", "Pour 2 combattants", "Pour 3 combattants", "Pour 4 combattants", "Pour 5 combattants", "Pour 6 combattants",
            "Pour 7 et 8 combattants", "Pour 9 à 16 combattants", "Pour 17 à 32 combattants", "Pour 33 à 64 combattants", "Poule de 2", "Poule de 3", "Poule de 4", "Poule de 5", "Poule de 6",
            "2 poules de 3", " Tableau repêchage simple", " Tableau repêchage double", " Tableau repêchage intégral", "Catégorie :",
			"Catégorie", " combattants - double repêchage", "TABLEAU", "VA", "VB", "VC", "VD", "1ER", "Feuille 1/2", "Repêchage du ¼ de tableau A", "Repêchage du ¼ de tableau B",
            "Repêchage du ¼ de tableau C", "Repêchage du ¼ de tableau D", "Finaliste du ½ tableau C/D", "Finaliste du ½ tableau A/B", "3E", "CLASSEMENT",
			"2E", "5E", "Feuille 2/2", "VAINQUEUR", "¼ tableau A", "¼ tableau B", "¼ tableau C", "¼ tableau D",
			" combattants - double repêchage", " combattants - repêchage intégral", "Entrez le nom public de la catégorie", "Le fichier", " Existe déjà. Ecraser ?", "Fichier", " créé !",
            "Création de fichier annulée !", "Pas de répertoire", " présent sur c: !", "Pas de lecteur 'c:' sur cet ordinateur !", " ne se trouve pas dans ce répertoire", "Entrez le titre de la compétition",
			"Repêchage Intégral", "Tableau fédéral", " combattants – double repêchage", " combattants - repêchage intégral", "Titre de la compétition",
			" combattants – simple repêchage", " combattants - repêchage intégral", " combattants - Tableau fédéral", "Voir Essai", "Dernier tri Sauvé", "Voir Sauvé",
			" combattants – double repêchage", "Repêchage du 1/2 tableau A", "Repêchage du 1/2 tableau B", " combattants – simple repêchage", " combattants - Tableau fédéral", " combattants - double repêchage",
			"Nom - zone - club", "Pause", "Ordre des matches :", "Tableau final", "Optionnel", " combattants", "Règlement FIJ", "Réglement FFJDA 2008", "Pause avant le match suivant",
			"Créez d'abord un nom de Catégorie dans le menu Fichier-Nouveau.",
			"Importer fichier Excel", "Importation à partir d'Excel", "Il ne s'agit probablement pas d'une source de données standard. Vérifiez qu'un en-tête de colonne contient la chaîne 'NOM'.", "Nom",
			"128 max. atteint !", "Pays", "Grade", "Prénom", "Club", "Ligue", "Zone", "Place",
			"Les en-têtes de champs doivent comporter dans leur libellé la sous-chaîne recherchée exp :", "Si l'entête est 'Le nom du combattant' et l'entête recherché 'Nom'", "la recherche aboutit et le contenu du champ est importé.",
			"La recherche des en-têtes de champs s'effectue de la manière suivante :", "La présence d'un en-tête de champ comportant la chaîne 'Nom' est OBLIGATOIRE", "Cinq autres en-têtes de champ sont recherchés mais FACULTATIFS :",
			"- 'Prénom'", "- 'Pays' ou 'Zone' ou 'L1'", "- 'Place' ou 'RK' ou 'PI'", "- 'Ligue' ou 'L2", "- 'Club' ou L3", "- 'Grade' ou 'L4'",
			"Chrono médical Blanc", "BLANC", "", "", "Excel est absent !", "", " + DE PARTIES",
			"Aide", "Verrouiller", "&Déverrouillage du tri et réinitialisation", "Tableau", "--- Repêchage ---", "Patientez...", "Classement : click sur 'CLASS'",
			"Transfert des noms par Double-Click", "Affichage du score", "Entier", "Décimal", "Efface", "Quitter", "Médical", "Forfait", "Hansokumake direct", "Décision",
			"Inverse affichage", "Désigne le vainqueur", "Numéro de match", "Chrono Osaekomi Rouge", "Chrono Osaekomi Bleu", "Chrono principal", "Chrono médical Rouge",
			"Chrono médical Bleu", "Double-Clic pour éditer le nom", "Feuille de match simple", "Pénalité", "Maintenant il faut donner un nom de fichier à la catégorie",
			"Spécifiez le type de tableau SVP", "ROUGE", "BLEU", " + DE IPPONS", " HIKIWAKE ", "Acquis par", "Type de compétition", "Nombre de juges", "En cas d'égalité",
			"Bleus commencent", "Rouges commencent", "Notes extrêmes", "Enlevées", "Gardées", "Nombre de séries", "séries",
			"Les Rouges à la droite de l'arbitre central", "A droite", "A gauche", "Temps de combat", "minute", "minutes", "secondes", "Autre en secondes exp.  6 min = 360",
			"1   mn 30 sec", "Judogi bleu", "Ceinture rouge", "Temps d'immobilisation", "A propos de DortaTro", "DortaTro est un logiciel créé par Jean Martin", "Se présentent",
			"Se préparent", "--- FINALE ---", "--- DEMI-FINALE ---", "--- 1/4 FINALE ---",
			"--- PLACE DE 3E ---", "Vous allez devoir initialiser une catégorie !", "4 - Dernière étape", "Vous pouvez maintenant entrer des noms. Pour une liste de noms vous pouvez tapez la touche 'RETURN' après chaque entrée.",
			"Confirmez-vous que vous allez tout initialiser ?", "Exporter (copie) vers...", "AJOUT", " + AVANTAGES", "", "Enregistre sur le réseau...", "Création d’un fichier chp", "Essai",
			"Cliquer ici pour tester une version complète hormis les possibilités d'impression et d’exportation des tableaux.", "Le nom de l’utilisateur enregistré", "Pas de possibilité de visualisation/impression des tableaux en mode Essai", "Mise à jour des licences",
			"Pour obtenir des licences supplémentaires", "Vous devez entrer les numéros de série des licences", "Procurez-vous les numéros de série et relancez le programme !", "Exemplaire personnel appartenant à", "Testeur",
			"Ouvrir en réseau", "Licences", "La période d'essai est terminée", "Fusion avec…", "Fusion effectuée !", "Sélectionnez le fichier à fusionner", "Echec : les deux fichiers n’ont pas le même tirage",
			"Problème de connexion avec le fichier ", "Temps médical", "Trop de concurrents !", "0 concurrent !", "Abandon",
			"Tenue", "Avantage décisif", "Ce fichier n'est pas un fichier .chp valide. Continuer ?", "Autre", "Charger une autre langue", "version", "Français interne", "Anglais interne",
			"Problème de communication avec le réseau.", "Le fichier 'prp' est sauvegardé sur le bureau sous le nom :", "Le fichier 'chp' est sauvegardé sur le bureau sous le nom :",
			"Recherche le réseau…", "Combattant Rouge", "Combattant Bleu", "Combattant Blanc", "Personne", "Voulez-vous enregistrer le fichier en cours ?",
			"Confirmez la suppression de", " éléments de la liste SVP !", "Suppression annulée !", "Rechercher", " sur le réseau ?", "Relation Grade-Championnat",
            "Entête de rapport","Pied de page du rapport"," matches", " poules de", " élimination directe", " puis tab", " total =", " poule de", "Priorités du classement :", "1 - Nombre de victoires",
            "2 - Le nombre de Full Ippon (Fighting),", "3 - Le nombre de points,", "4 - Quand deux combattants sont à égalité de victoires et de points, le vainqueur de leur rencontre.",
            "Sons","Pas de sons"," avec le 1er et le 2ème de chaque poule"," avec le vainqueur de chaque poule","Valide et quitte",
        "Annule et quitte","Tableau de poules","Options du tirage","Répartition","Tient compte des têtes de séries et de la provenance des combattants","Aléatoire",
        "Tirage au sort aléatoire","Inchangé", "Laisse le tableau des inscrits inchangé (par ex. lorsque le tirage au sort a été effectué à l'extérieur de DortaTro)","",""};

        /// <summary>
        /// English table, indexed in parallel with the French one. The two must keep the same
        /// length and order. The English texts are not always word-for-word matches of the French
        /// text at the same position, but they keep its leading and trailing spaces. Some entries
        /// stay in French ("Full Repêchage system") or mix the two languages; they still fill their
        /// slot. Like the French table, it keeps repeated texts
        /// and empty strings as separate slots, and it ends with two empty entries. The "&amp;" in
        /// "&amp;Unlocking sort and initialization" is again a Windows Forms menu mnemonic, and "6
        /// min = 360" is the same seconds example as in French. When a text is added at the end of
        /// the French table, add its English text at the end here too. When one is inserted in the
        /// middle, insert it at the same index here.
        /// </summary>
        static public string[] TabLangEnglish = new string[]
		{"DortaTro Recordings", "File", "Options", "New", "Open", "Close", "Competition sheets", "Edit", "Delete", "Save", "Cancel", "Sort", "Redo", "Show", "Save", "Retrieve",
            "File's name of the Category", "For 2 competitors", "For 3 competitors", "For 4 competitors", "For 5 competitors", "For 6 competitors", "For 7 and 8 competitors",
            "For 9 to 16 competitors", "For 17 to 32 competitors", "For 33 to 64 competitors", "Pool of 2", "Pool of 3", "Pool of 4", "Pool of 5", "Pool of 6", "Two pools of 3",
            " Single repechage system", " Double repechage system", " Full repechage system", "Category:", "Category", " competitors - Double repechage system", "MAIN", "WA", "WB", "WC",
            "WD", "1st", "Page 1/2", "Repechage ¼ of table A", "Repechage ¼ of table B", "Repechage ¼ of table C", "Repechage ¼ of table D", "Finalist of the ½ table C/D", "Finalist of the ½ table A/B",
            "3rd", "CLASSIFICATION", "2nd", "5th", "Page 2/2", "WINNER", "¼ table A", "¼ table B", "¼ table C", "¼ table D", " competitors - Double repechage system",
            " competitors - Full repechage system", "Enter the public name of the category", "The file", " Already exist. Delete?", "File", " created!", "File's creation cancelled!", "No directory",
            " existing on c:", "None drive 'c:' on this computer", " is not in this directory", "Enter a title for this event", "Full Repêchage system", "Standard sheet",
            " competitors - Double repechage system", " competitors - Full repechage system", "Event's title", " competitors - Single repechage system", " competitors - Full repechage system",
            " competitors - Standard sheet", "See Test", "Last recorded Sort", "See Saved", " competitors - Double repechage system", "Repechage 1/2 table A", "Repechage 1/2 table B",
            " competitors - Single repechage system", " competitors - Standard sheet", " competitors - Double repechage system", "Name – area - club", "Pause", "Matches order:", "Table final", "Optional",
            " contestants", "IJF rules", "FFJDA 2008 rules", "Break before next match", "Create a Category's name in the File menu first.", "Import Excel file", "Importation from Excel",
            "It is not probably a standard data source. Check if a header's field includes the string 'NAME '", "Name", "128 max reached!", "Country", "Grade", "First name", "Club", "League", "Area",
            "Place", "The fields's headers have to include in their string the sought-after sub-string for example:", "If the  field's header is 'The Name of the fighter' and 'Name' searched",
            "the research succeeds and the content of the field is imported.", "The research of the fields's headers is made in the following way:",
            "The presence of a field's header that include the chain 'Name' is OBLIGATORY", "Five other fields's headers are sought-after but FACULTATIVE:", "- 'Forename'",
            "- 'Country' or 'Zone' or 'L1':", "- 'Place' ou 'RK' or 'PI'", "- 'League' or 'L2'", "- 'Club' or 'L3'", "- 'Rank' or 'L4'", "Medical timer White", "WHITE", "", "", "Excel is absent!", "", " + PARTS",
            "Help", "Lock on", "&Unlocking sort and initialization", "Table", "--- Repechage ---", "Wait...", "Classification: click on 'CLASS'", "Names's transfer by Double-Click", "Score display",
            "Integer", "Decimal", "Clear", "Quit", "Medical", "Forfeit", "Hansokumake direct", "Decision", "Inverse display", "Show winner", "Match number", "Timer Osaekomi Red",
            "Timer Osaekomi Blue", "Main timer", "Medical timer Red", "Medical timer Blue", "Double-click for edit the name", "Only match form-sheet", "Penalty",
            "Now it is necessary to give a file name to the category", "Specify the type of table PLEASE", "RED", "BLUE", " + IPPON", " HIKIWAKE ", "Obtained by", "Competition type",
            "Judges's number", "In the event of equality", "Blues starts first", "Reds starts first", "Extreme notes", "Take away", "Preserved", "Number of series", "Series",
            "Reds with the right-hand side of the Mat referee", "On the right", "On the left", "Combat duration", "minute", "minutes", "seconds", "Other (in seconds) ex. 6 min = 360", "1   mn 30 sec",
            "Blue judogi", "Red belt", "Osaekomi duration", "About DortaTro", "DortaTro is has software created by Jean Martin", "Called", "Get ready", "--- FINAL ---", "--- SEMIFINAL ---",
            "--- 1/4 FINAL ---", "--- PLACE 3RD ---", "You will have to initialize a category!", "4 - last step", "You can now to input the names. For a list of names you can use key 'RETURN' after each entry.",
            "Do you confirm that you want initialize all?", "Export ( copy ) towards...", "ADD", " + ADVANTAGES", "", "Record on the network...", "Create a chp file", "Try",
            "Click here for testing a working version except printing and export possibilities.", "Recorded user's name", "Sorry? no showing-printing possibilities for sheets in Try mode.", "Licences's update",
            "To obtain additional licences", "You must enter the serial numbers of the licences.", "Get the serial numbers and start again the program!", "Personal copy belonging to", "Tester",
            "Open with network", "Licenses", "The testing period is finished", "Fusion with…", "Fusion done!", "Select the file to merge", "Abort:  the files don't have the same initial drawing.",
            "Problem of connection with the file ", "Medical time", "Too many competitors!", "0 competitor !", "Abandon", "Attire", "Decisive advantage", "This file is not a valid .chp's file. Continue?", "Other",
            "Load another language", "release", "French built-in", "English built-in", "Connexion problem with the network.", "The file 'prp' is saved on the desktop with the name:",
            "The file 'chp' is saved on the desktop with the name:", "Search the network…", "Fighter Red", "Fighter Blue", "Combatant White", "Nobody", "Do you want to save the file in progress?",
            "Confirm deleting of", " elements of the list please!", "Deleting canceled!", "Search", " on the network?", "Grade-Championship Relation", "Header of report", "Foot page of report", " matches",
            " tab of", " direct elimination", " then tab", " total =", " table of", "Ranking priorities:", "1 - Number of victories", "2 - The number of Full Ippon (Fighting)",
            "3 - The number of points", "4 - Between two combatants, the winner of their encounter.", "Sound", "No sound", " with 1st and 2nd of each pool", " with winner of each pool",
            "Validate", "Cancel and exit", "Table of pools", "Draw options", "Distribution", "Competitors of the same origin are automatically positioned away from each other, optional Seeded-priority prevails",
            "Random", "Random draw", "Unchanged", "The registration table is unchanged (to use when the draw has already been done outside of Dortatro)", "", ""};
    }


}
