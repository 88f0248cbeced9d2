''' <summary>
''' Runs a quiz on English irregular verbs held in the verbes table, where each row holds the
''' infinitive, preterite, past participle and a French translation. tirage picks a random row,
''' shows its three English forms and waits for the user to type the translation. controle then
''' checks that answer, reveals the expected translation and updates a running score. The shared
''' field numero carries the chosen row from tirage to controle. flag makes calls alternate strictly
''' between the two, starting with tirage, and bonnes and total accumulate for as long as the form
''' stays open.
''' </summary>
Public Class Form1

    ' Les 100 verbes de la version d'évaluation : infinitif, prétérit, participe passé, traduction.
    Friend verbes(,) As String = { _
        {"arise", "arose", "arisen", "surgir"}, _
        {"awake", "awoke", "awoken", "se réveiller"}, _
        {"be", "was", "been", "être"}, _
        {"bear", "bore", "borne", "supporter"}, _
        {"beat", "beat", "beaten", "battre"}, _
        {"become", "became", "become", "devenir"}, _
        {"begin", "began", "begun", "commencer"}, _
        {"bend", "bent", "bent", "plier"}, _
        {"bet", "bet", "bet", "parier"}, _
        {"bite", "bit", "bitten", "mordre"}, _
        {"bleed", "bled", "bled", "saigner"}, _
        {"blow", "blew", "blown", "souffler"}, _
        {"break", "broke", "broken", "casser"}, _
        {"bring", "brought", "brought", "apporter"}, _
        {"build", "built", "built", "construire"}, _
        {"burn", "burnt", "burnt", "brûler"}, _
        {"buy", "bought", "bought", "acheter"}, _
        {"catch", "caught", "caught", "attraper"}, _
        {"choose", "chose", "chosen", "choisir"}, _
        {"come", "came", "come", "venir"}, _
        {"cost", "cost", "cost", "coûter"}, _
        {"cut", "cut", "cut", "couper"}, _
        {"dig", "dug", "dug", "creuser"}, _
        {"do", "did", "done", "faire"}, _
        {"draw", "drew", "drawn", "dessiner"}, _
        {"dream", "dreamt", "dreamt", "rêver"}, _
        {"drink", "drank", "drunk", "boire"}, _
        {"drive", "drove", "driven", "conduire"}, _
        {"eat", "ate", "eaten", "manger"}, _
        {"fall", "fell", "fallen", "tomber"}, _
        {"feed", "fed", "fed", "nourrir"}, _
        {"feel", "felt", "felt", "ressentir"}, _
        {"fight", "fought", "fought", "combattre"}, _
        {"find", "found", "found", "trouver"}, _
        {"fly", "flew", "flown", "voler"}, _
        {"forbid", "forbade", "forbidden", "interdire"}, _
        {"forget", "forgot", "forgotten", "oublier"}, _
        {"forgive", "forgave", "forgiven", "pardonner"}, _
        {"freeze", "froze", "frozen", "geler"}, _
        {"get", "got", "got", "obtenir"}, _
        {"give", "gave", "given", "donner"}, _
        {"go", "went", "gone", "aller"}, _
        {"grow", "grew", "grown", "grandir"}, _
        {"hang", "hung", "hung", "pendre"}, _
        {"have", "had", "had", "avoir"}, _
        {"hear", "heard", "heard", "entendre"}, _
        {"hide", "hid", "hidden", "cacher"}, _
        {"hit", "hit", "hit", "frapper"}, _
        {"hold", "held", "held", "tenir"}, _
        {"hurt", "hurt", "hurt", "blesser"}, _
        {"keep", "kept", "kept", "garder"}, _
        {"know", "knew", "known", "savoir"}, _
        {"lay", "laid", "laid", "poser"}, _
        {"lead", "led", "led", "mener"}, _
        {"learn", "learnt", "learnt", "apprendre"}, _
        {"leave", "left", "left", "quitter"}, _
        {"lend", "lent", "lent", "prêter"}, _
        {"let", "let", "let", "laisser"}, _
        {"lie", "lay", "lain", "s'allonger"}, _
        {"lose", "lost", "lost", "perdre"}, _
        {"make", "made", "made", "fabriquer"}, _
        {"mean", "meant", "meant", "signifier"}, _
        {"meet", "met", "met", "rencontrer"}, _
        {"pay", "paid", "paid", "payer"}, _
        {"put", "put", "put", "mettre"}, _
        {"read", "read", "read", "lire"}, _
        {"ride", "rode", "ridden", "chevaucher"}, _
        {"ring", "rang", "rung", "sonner"}, _
        {"rise", "rose", "risen", "s'élever"}, _
        {"run", "ran", "run", "courir"}, _
        {"say", "said", "said", "dire"}, _
        {"see", "saw", "seen", "voir"}, _
        {"sell", "sold", "sold", "vendre"}, _
        {"send", "sent", "sent", "envoyer"}, _
        {"set", "set", "set", "fixer"}, _
        {"shake", "shook", "shaken", "secouer"}, _
        {"shine", "shone", "shone", "briller"}, _
        {"shoot", "shot", "shot", "tirer"}, _
        {"show", "showed", "shown", "montrer"}, _
        {"shut", "shut", "shut", "fermer"}, _
        {"sing", "sang", "sung", "chanter"}, _
        {"sink", "sank", "sunk", "couler"}, _
        {"sit", "sat", "sat", "s'asseoir"}, _
        {"sleep", "slept", "slept", "dormir"}, _
        {"speak", "spoke", "spoken", "parler"}, _
        {"spend", "spent", "spent", "dépenser"}, _
        {"stand", "stood", "stood", "se tenir debout"}, _
        {"steal", "stole", "stolen", "dérober"}, _
        {"swim", "swam", "swum", "nager"}, _
        {"take", "took", "taken", "prendre"}, _
        {"teach", "taught", "taught", "enseigner"}, _
        {"tear", "tore", "torn", "déchirer"}, _
        {"tell", "told", "told", "raconter"}, _
        {"think", "thought", "thought", "penser"}, _
        {"throw", "threw", "thrown", "lancer"}, _
        {"understand", "understood", "understood", "comprendre"}, _
        {"wake", "woke", "woken", "réveiller"}, _
        {"wear", "wore", "worn", "porter"}, _
        {"win", "won", "won", "gagner"}, _
        {"write", "wrote", "written", "écrire"} _
    }

    ''' <summary>
    ''' Starting False makes the first click draw a verb, so a check never runs before a row has
    ''' been chosen.
    ''' </summary>
    Dim flag As Boolean = False
    Dim hasard As New Random()
    ''' <summary>
    ''' Row index written by tirage and read by controle; it stays within 0 to the row count minus
    ''' one.
    ''' </summary>
    Dim numero As Integer
    ''' <summary>
    ''' Count of correct answers; it is never reset while the form is open.
    ''' </summary>
    Dim bonnes As Integer
    ''' <summary>
    ''' Count of checked answers, including wrong or empty ones, so it is always at least bonnes.
    ''' </summary>
    Dim total As Integer

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' One button serves both steps: while flag is False a click calls tirage, otherwise
        ' controle, so flag decides what the next click does.
        If flag = False Then
            Call tirage()
        Else
            Call controle()
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Closing the form discards the score, since the counters live only in this instance.
        Close()
    End Sub

    Private Sub Label5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label5.Click

    End Sub

    Private Sub tirage()
        ' GetLength(0) is the number of rows (100 here), and Next(n) returns 0 to n-1, so adding
        ' rows to verbes widens the draw with no other change.
        numero = hasard.Next(verbes.GetLength(0))
        Label1.Text = verbes(numero, 0)
        Label2.Text = verbes(numero, 1)
        Label3.Text = verbes(numero, 2)
        ' Clearing the last translation and the input stops the previous answer from showing
        ' against the new verb.
        Label4.Text = ""
        TextBox5.Text = ""
        ' From here the next click on Button1 goes to controle, and the button caption tells the
        ' user so.
        flag = True
        Button1.Text = "Valider"
    End Sub

    Private Sub controle()
        ' total is incremented before the comparison, so every validation counts, even a blank
        ' answer.
        total = total + 1
        ' Only outer spaces are trimmed and case is ignored, so " Surgir " matches "surgir".
        ' Accents and inner words must still match, so "reveiller" or "réveiller" fails for "se
        ' réveiller".
        If String.Compare(Trim(TextBox5.Text), verbes(numero, 3), True) = 0 Then
            bonnes = bonnes + 1
        End If
        ' The expected translation is shown whatever the outcome, so the user can compare it with
        ' their own answer.
        Label4.Text = verbes(numero, 3)
        ' For example, 3 correct out of 5 checks displays "3 / 5".
        TextBox6.Text = bonnes & " / " & total
        ' Resetting flag sends the next click back to tirage, which closes the cycle of drawing
        ' and checking.
        flag = False
        Button1.Text = "Suivant"
    End Sub
End Class
