''' <summary>
''' Holds the application's fixed French user-facing texts as public string constants: welcome,
''' input-validation, confirmation-question, success and error messages. A Module's members are
''' shared and in scope across the project, so other code can use each constant by name without
''' qualifying it. The module has no state or behaviour, and editing a text changes every place that
''' uses that constant.
''' </summary>
Module MsgboxManager

    ''Les différents messages utilisés dans l'application,
    ''Cette classe est construite pour gérer les messages de réussite, d'échec, de confirmation
    ''L'utilisation des constantes permet d'assurer la qualité des textes dans l'application

    Public Const TEXTE_DEFAUT_COUNTER As String = "Bienvenue"

    ''' <summary>
    ''' vbCrLf splits the text across two lines. The sample value uses a comma as the decimal
    ''' separator, which is French number notation.
    ''' </summary>
    Public Const ERROR_TEXTBOX_NUM As String = "Ce champs n'accepte que la saisie de chiffres (Ex: 123456,78)." & vbCrLf & "Veuillez réessayer !"

    Public Const ERROR_TEXTBOX_TEXT_UNIQUE As String = "Ce champs n'accepte que la saisie de lettres. Veuillez réessayer !"

    ''' <summary>
    ''' Despite the ERROR_ prefix, this is worded as a yes/no question, so it fits a confirmation
    ''' prompt rather than a plain notice.
    ''' </summary>
    Public Const ERROR_INIT_CHAMPS As String = "Voulez-vous vraiment effacer le(s) champ(s) ?"

    Public Const ERROR_IMMAT_VIDE As String = "Merci De saisir l'immatriculation du véhicule pour continuer."
    Public Const ERROR_TEXTBOX_NOCONFORMVALUE As String = "La saisie comporte des caractères non valide. Veuillez réessayer !"
    Public Const ERROR_USERNOTCONNECTED As String = "Pour accéder à cette ressource, vous devez être connecté avec un compte utilisateur valide ! "
    Public Const ERROR_USERNOTADMIN As String = "Pour accéder à cette ressource, vous devez être connecté avec un compte administrateur ! "
    ''' <summary>
    ''' This is a narrower variant of ERROR_IMMAT_VIDE, for the case of creating a new activity.
    ''' </summary>
    Public Const ERROR_IMMAT_TEXT_VIDE As String = "Pour créer une nouvelle activité, vous devez renseigner l'immatriculation du véhicule !"
    Public Const CONFIRM_DATA_ADD_OK As String = "Les données ont été enregistrées avec succès"
    Public Const ERROR_DATA_ADD_KO As String = "Une erreur s'est produite lors de l'ajout de données. Merci de réessayez !"

    Public Const ERROR_DATASOURCE_STRING_VIDE As String = "Pour que l'application fonctionne correctement, vous devez déterminez le fichier source de données !"
    ''' <summary>
    ''' Like QUIT_MSG, this is a question that expects a yes/no answer.
    ''' </summary>
    Public Const CONFIRM_DECONNEXION As String = "Souhaitez-vous vous déconnecter de l'application ?"
    Public Const ERROR_PIECE_NAME_EMPTY As String = "Veuillez vérifiez si tout les champs de pièces sont renseignés !"
    Public Const ERROR_USER_ID As String = "L'identifiant ou le mot de passe est incorrecte. Réssayez SVP !"

    Public Const WELCOME_MSG As String = "Bienvenue dans l'application. Pour cette première connexion, nous vous invitons à procéder à quelques réglages pour assurer le bon fonctionnement de l'application."
    Public Const QUIT_MSG As String = "Voulez-vous vraiment quitter l'application ?"
    Public Const ENREG_SUCCESS As String = "L'enregistrement a été effectué avec succès"
    Public Const DELETE_SUCCESS As String = "La suppression est effectuée avec succès"
    ''' <summary>
    ''' It ends with a space, as several messages here do, so a detail can be joined directly after
    ''' it.
    ''' </summary>
    Public Const ERROR_GENERIQUE As String = "Erreur lors de l'éxécution de la tâche. "
    Public Const ERROR_TEXTE_VIDE As String = "Merci de saisir une valeur dans les champs obligatoires ! "
    Public Const ADDSTARTUPOK As String = "L'application va démarrer automatiquement lors du prochain démarrage de Windows. "
    Public Const REMOVESTARTUPOK As String = "L'application a été supprimée du démarrage automatique de Windows. "
    ''' <summary>
    ''' It ends with a colon and a space, so it reads as a prefix for a detail added after it.
    ''' MAJ_install_OK has the same shape and also describes a failure.
    ''' </summary>
    Public Const MAJ_KO As String = "Erreur lors de la vérification des mises à jour: "
    Public Const MAJ_install_OK As String = "Erreur lors du téléchargement et de l'installation de la mise à jour: "
    Public Const MAJ_DISPONIBLE As String = "Une nouvelle version est disponible. "
    Public Const ERROR_DB_BACKUP As String = "Erreur lors de la sauvegarde de la base de données. "
    Public Const ERROR_FILEPATH_NOT_EXIST As String = "Le chemin du dossier n'est pas valide. "
    Public Const CONFIRM_FILEPATH_OK As String = "le nouveau fichier est sauvegradé avec succès! "
    Public Const ERROR_URL_MAJ_NOT_VALID As String = "Le fichier de mise à jour n'a pas d'URL valide."
    Public Const ERROR_CONNEXION As String = "Pas de connexion Internet. Activez votre connexion internet et réessayez ! "

    Public Const ERROR_LOGIN As String = "Une erreur est survenu lors de la connexion à votre compte. Réessayez ! "

    Public Const ERROR_PIECES_VALEURNONVALIDE As String = "Veuillez saisir un nombre valide dans le champs !"
    Public Const ERROR_FACTURE_CREATION As String = "Erreur lors de la création de la facture !"
    Public Const UPDATE_SUCCESS As String = "L'actualisation des données à été réalisée avec succès. "

End Module
