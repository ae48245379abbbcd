''' <summary>
''' Form1 runs the whole game and keeps no fields. The scene on screen is the only state, and it is
''' read back from Label1.Text or, for the opening scene and two of its branches, from a radio
''' button's Text. PictureBox4 is the card above the passage. PictureBox1, 2 and 3 are the cards
''' above RadioButton1, 2 and 3, one for each choice.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Each click evaluates ten separate If statements from top to bottom, and each one tests the
    ''' screen as it stands at that moment. A block that writes a scene must therefore sit below
    ''' every block that reads that scene, or one click would pass through two scenes. Worked trace:
    ''' click 1 on an empty Label1 lays out the opening. Choice 3 gives the tower on click 2, choice
    ''' 2 the Neuf d'Épée scene on click 3, and choice 3 the As scene on click 4. Any choice gives
    ''' the ending on click 5, and click 6 closes the form.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ' This chain holds the twelve last scenes of every winning route, with three victory
        ' branches each, so any choice made in one of these scenes wins. The branches are ElseIf
        ' arms of a single chain, so at most one of them runs per click. No ending text may equal
        ' a scene text tested anywhere in this method, or the next click would carry on from the
        ' ending. This first scene is written by the Neuf d'Épée block below when its third choice
        ' is taken.
        If RadioButton1.Checked = True And Label1.Text = "Les informations que tu as recueillies en silence prennent enfin tout leur sens. 
Devant toi apparaît l’As de Bâton, dont la flamme danse sans jamais vaciller.
Une voix murmure : « Une idée ne vaut rien si elle n’est jamais mise à l’épreuve. La véritable découverte appartient à celui qui ose agir. »
Tu sens qu’il est temps de transformer tes découvertes en décisions. Trois possibilités s’offrent à toi." Then
            ' Every victory lays out the same way. It sets one fixed top card, turns the three
            ' choice cards to the back (Verso), writes the ending passage, empties the three
            ' choices and sets the button to "Fermer le jeu".
            PictureBox4.Image = My.Resources._310
            ' Verso is the card under every ending, victory or defeat alike, so the three lower
            ' cards do not tell the two apart; the top card and the button text do.
            PictureBox1.Image = My.Resources.Verso
            ' No Image property is ever read back, so the cards only affect what the player sees
            ' and can be changed without altering which branch runs on the next click.
            PictureBox2.Image = My.Resources.Verso
            PictureBox3.Image = My.Resources.Verso
            ' This ending is reached by opening choice 3, tower choice 2 and Neuf d'Épée choice 3,
            ' and it appears on click 5. If the passage tested above and the copy the Neuf d'Épée
            ' block writes differ by even one character, the player is stuck on that scene. No arm
            ' and no close test would match it.
            Label1.Text = "En brandissant l’As d’Épée, tu dissipes les derniers doutes qui obscurcissaient ta quête.
Une ancienne inscription gravée dans la pierre apparaît alors devant toi et révèle l’emplacement d’un passage oublié.
Au bout de celui-ci repose le Trésor du Dix de Denier, gardé depuis des siècles.
Tu comprends que la vérité et la clarté ont été les plus fidèles alliées de ton voyage.
Félicitations! Tu as découvert le Trésor du Dix de Denier et mené ta quête à son terme."
            ' With the choice texts empty, every later test on RadioButton1.Text or
            ' RadioButton3.Text fails. No opening or defeat branch below can fire during this
            ' click or after it.
            RadioButton1.Text = ""
            ' RadioButton2.Text is compared nowhere in this method, so emptying it only clears the
            ' display.
            RadioButton2.Text = ""
            ' Unlike the defeats, a victory leaves the three radio buttons enabled. The player can
            ' still change the selection, but with every scene text gone no block can act on it
            ' before the form closes.
            RadioButton3.Text = ""
            ' The close test is the last ElseIf of this same chain, so it cannot run during the
            ' click that shows the ending. The player reads the ending first and closes the game
            ' on the next click.
            Button1.Text = "Fermer le jeu"
        ElseIf RadioButton2.Checked = True And Label1.Text = "Les informations que tu as recueillies en silence prennent enfin tout leur sens. 
Devant toi apparaît l’As de Bâton, dont la flamme danse sans jamais vaciller.
Une voix murmure : « Une idée ne vaut rien si elle n’est jamais mise à l’épreuve. La véritable découverte appartient à celui qui ose agir. »
Tu sens qu’il est temps de transformer tes découvertes en décisions. Trois possibilités s’offrent à toi." Then
            ' All thirty-six victory arms, three for each of the twelve scenes, set this same top
            ' card, so it marks a won game on screen whatever route led here.
            PictureBox4.Image = My.Resources._310
            PictureBox1.Image = My.Resources.Verso
            PictureBox2.Image = My.Resources.Verso
            PictureBox3.Image = My.Resources.Verso
            ' Which of a scene's three endings appears depends only on which radio button is
            ' checked when the button is pressed. The choice texts shown beside the buttons are
            ' not consulted.
            Label1.Text = "En pénétrant dans la salle aux neuf coupes, tu comprends que la véritable richesse ne réside pas dans les souhaits,
mais dans le chemin parcouru pour les atteindre. Au fond de la pièce, une porte de pierre s’ouvre lentement, 
révélant un coffre ancien rempli des trésors du Dix de Denier. 
Toutes les épreuves prennent enfin leur sens : c’est la sagesse acquise au fil de ta quête qui t’a guidé jusqu’ici.
Félicitations! Tu as découvert le Trésor du Dix de Denier et mené ta quête à son terme."
            RadioButton1.Text = ""
            RadioButton2.Text = ""
            RadioButton3.Text = ""
            ' Without this line the ending would stay on screen for good. No scene test matches an
            ' ending passage, so only this button text lets the close test run on the next click.
            Button1.Text = "Fermer le jeu"

        ElseIf RadioButton3.Checked = True And Label1.Text = "Les informations que tu as recueillies en silence prennent enfin tout leur sens. 
Devant toi apparaît l’As de Bâton, dont la flamme danse sans jamais vaciller.
Une voix murmure : « Une idée ne vaut rien si elle n’est jamais mise à l’épreuve. La véritable découverte appartient à celui qui ose agir. »
Tu sens qu’il est temps de transformer tes découvertes en décisions. Trois possibilités s’offrent à toi." Then
            ' Tests here use And, which evaluates both sides. Both sides are plain property reads,
            ' so the result is the same as a short-circuit test would give.
            PictureBox4.Image = My.Resources._310
            PictureBox1.Image = My.Resources.Verso
            PictureBox2.Image = My.Resources.Verso
            PictureBox3.Image = My.Resources.Verso
            ' The order of the twelve scenes inside this chain does not matter, because Label1
            ' holds at most one of their passages at a time. What matters is that the whole chain
            ' stays above every block that writes those scenes. A new scene's arms must likewise
            ' go above the block that writes it.
            Label1.Text = "Tu poursuis la flamme sans jamais ralentir. Au bout de ta course, le chevalier s’écarte en silence et abaisse sa lance devant une porte de pierre.
Derrière elle repose un coffre ancien, illuminé par une lueur dorée : le Trésor du Dix de Denier. 
Tu comprends alors que le courage d’agir au bon moment était la dernière clé qui te séparait de cette récompense tant convoitée.
Félicitations! Tu as découvert le Trésor du Dix de Denier et mené ta quête à son terme."
            RadioButton1.Text = ""
            RadioButton2.Text = ""
            RadioButton3.Text = ""
            Button1.Text = "Fermer le jeu"

        ElseIf RadioButton1.Checked = True And Label1.Text = "Les fleurs s’écartent pour révéler un jeune messager tenant une coupe d’où émane une étrange lueur. 
Le Valet de Coupe t’observe avec bienveillance. Tu sens qu’un nouveau secret du trésor est à portée de main.
Trois possibilités s’offrent désormais à toi." Then
            ' Valet de Coupe scene, written by the Neuf d'Épée block below when its second choice
            ' is taken.
            PictureBox4.Image = My.Resources._310
            ' The Valet de Coupe scene is reached by opening choice 3, tower choice 2 and Neuf
            ' d'Épée choice 2, so any of its arms shows an ending on click 5.
            PictureBox1.Image = My.Resources.Verso
            PictureBox2.Image = My.Resources.Verso
            PictureBox3.Image = My.Resources.Verso
            ' Label1 shows the multi-line literal with its line breaks, so each source line of the
            ' passage starts a new line on screen.
            Label1.Text = "Guidé par la faible lueur de la Lune, tu avances malgré les ombres et les incertitudes. 
Ton intuition te conduit jusqu’à une arche oubliée où repose le Trésor du Dix de Denier, caché à l’abri des regards. 
Tu comprends alors que les plus grandes richesses se révèlent à ceux qui savent faire confiance à leur instinct lorsque tout semble obscur.
Félicitations! Tu as découvert le Trésor du Dix de Denier et mené ta quête à son terme."
            RadioButton1.Text = ""
            RadioButton2.Text = ""
            RadioButton3.Text = ""
            Button1.Text = "Fermer le jeu"
        ElseIf RadioButton2.Checked = True And Label1.Text = "Les fleurs s’écartent pour révéler un jeune messager tenant une coupe d’où émane une étrange lueur. 
Le Valet de Coupe t’observe avec bienveillance. Tu sens qu’un nouveau secret du trésor est à portée de main.
Trois possibilités s’offrent désormais à toi." Then
            PictureBox4.Image = My.Resources._310
            PictureBox1.Image = My.Resources.Verso
            PictureBox2.Image = My.Resources.Verso
            PictureBox3.Image = My.Resources.Verso
            ' A player who presses the button again as soon as the Valet de Coupe scene appears
            ' gets this ending. RadioButton2 is still checked from the Neuf d'Épée choice that led
            ' here.
            Label1.Text = "En suivant la lumière éclatante du Soleil, tu comprends que la véritable richesse naît de la clarté et de l’espoir. 
Chaque indice trouvé au fil de ta quête prend enfin tout son sens et révèle l’emplacement d’un ancien coffre oublié. 
En l’ouvrant, tu découvres le Trésor du Dix de Denier, récompense de ta confiance et de ta persévérance face aux épreuves.
Félicitations! Tu as découvert le Trésor du Dix de Denier et mené ta quête à son terme."
            RadioButton1.Text = ""
            RadioButton2.Text = ""
            RadioButton3.Text = ""
            Button1.Text = "Fermer le jeu"
        ElseIf RadioButton3.Checked = True And Label1.Text = "Les fleurs s’écartent pour révéler un jeune messager tenant une coupe d’où émane une étrange lueur. 
Le Valet de Coupe t’observe avec bienveillance. Tu sens qu’un nouveau secret du trésor est à portée de main.
Trois possibilités s’offrent désormais à toi." Then
            PictureBox4.Image = My.Resources._310
            PictureBox1.Image = My.Resources.Verso
            PictureBox2.Image = My.Resources.Verso
            PictureBox3.Image = My.Resources.Verso
            ' Each ending follows the wording of the choice text that stood beside its radio
            ' button. That pairing exists only in the prose; the code links them solely through
            ' the index of the checked button.
            Label1.Text = "En observant les aventuriers se disputer un ancien fragment de carte, tu comprends que la véritable réponse ne se trouve pas dans le conflit,
mais dans ce qu’il dissimule. Derrière les traces de leur affrontement, tu découvres une entrée oubliée 
menant à une salle secrète où repose le Trésor du Dix de Denier. 
Tu réalises alors que le plus précieux des indices était caché là où les autres ne voyaient que le désordre.
Félicitations! Tu as découvert le Trésor du Dix de Denier et mené ta quête à son terme."
            RadioButton1.Text = ""
            RadioButton2.Text = ""
            RadioButton3.Text = ""
            Button1.Text = "Fermer le jeu"
        ElseIf RadioButton1.Checked = True And Label1.Text = "La trompette du Jugement s’est tue, mais son écho résonne encore dans ton esprit. 
Ton alliance t’a rappelé qu’aucune grande quête ne se mène seul. 
À présent, une flamme surgit devant toi : l’As de Bâton. Cette lumière ne montre pas le chemin… elle éveille la volonté de le créer. 
Celui qui ose agir avec courage découvrira de nouvelles pistes vers le trésor." Then
            ' Jugement scene, written by the Neuf d'Épée block below when its first choice is
            ' taken.
            PictureBox4.Image = My.Resources._310
            ' The Jugement scene is reached by opening choice 3, tower choice 2 and Neuf d'Épée
            ' choice 1. RadioButton1 is still checked on arrival, so an immediate second press
            ' gives this arm's ending.
            PictureBox1.Image = My.Resources.Verso
            PictureBox2.Image = My.Resources.Verso
            PictureBox3.Image = My.Resources.Verso
            Label1.Text = "D’un geste assuré, tu écartes les dernières illusions qui obscurcissaient ton regard. 
Derrière elles apparaît une ancienne chambre secrète où repose le Trésor du Dix de Denier.
Tu comprends alors que le véritable courage ne consiste pas seulement à avancer, mais aussi à voir la vérité telle qu’elle est.
Félicitations! Tu as découvert le Trésor du Dix de Denier et mené ta quête à son terme."
            RadioButton1.Text = ""
            RadioButton2.Text = ""
            RadioButton3.Text = ""
            Button1.Text = "Fermer le jeu"
        ElseIf RadioButton2.Checked = True And Label1.Text = "La trompette du Jugement s’est tue, mais son écho résonne encore dans ton esprit. 
Ton alliance t’a rappelé qu’aucune grande quête ne se mène seul. 
À présent, une flamme surgit devant toi : l’As de Bâton. Cette lumière ne montre pas le chemin… elle éveille la volonté de le créer. 
Celui qui ose agir avec courage découvrira de nouvelles pistes vers le trésor." Then
            ' Every scene's three arms set the same four card lines, the same empty choice texts
            ' and the same button text. Only the Label1 passage tells the three endings apart.
            PictureBox4.Image = My.Resources._310
            PictureBox1.Image = My.Resources.Verso
            PictureBox2.Image = My.Resources.Verso
            PictureBox3.Image = My.Resources.Verso
            Label1.Text = "En t’approchant de la coupe lumineuse, son éclat révèle un ancien coffre resté invisible jusqu’alors.
Lorsque tu l’ouvres, le Trésor du Dix de Denier apparaît, rayonnant d’une lumière paisible. 
Tu comprends alors que les plus grandes richesses se dévoilent à ceux dont le cœur est prêt à les recevoir.
Félicitations! Tu as découvert le Trésor du Dix de Denier et mené ta quête à son terme."
            RadioButton1.Text = ""
            RadioButton2.Text = ""
            RadioButton3.Text = ""
            Button1.Text = "Fermer le jeu"
        ElseIf RadioButton3.Checked = True And Label1.Text = "La trompette du Jugement s’est tue, mais son écho résonne encore dans ton esprit. 
Ton alliance t’a rappelé qu’aucune grande quête ne se mène seul. 
À présent, une flamme surgit devant toi : l’As de Bâton. Cette lumière ne montre pas le chemin… elle éveille la volonté de le créer. 
Celui qui ose agir avec courage découvrira de nouvelles pistes vers le trésor." Then
            PictureBox4.Image = My.Resources._310
            PictureBox1.Image = My.Resources.Verso
            PictureBox2.Image = My.Resources.Verso
            PictureBox3.Image = My.Resources.Verso
            Label1.Text = "Après avoir avancé sans jamais perdre confiance, tu aperçois une lumière éclatante au sommet d’un ancien piédestal. 
En t’en approchant, tu découvres le Trésor du Dix de Denier, préservé depuis des siècles. 
Tu comprends alors que les plus grandes victoires appartiennent à ceux qui poursuivent leur quête avec courage et détermination.
Félicitations! Tu as découvert le Trésor du Dix de Denier et mené ta quête à son terme."
            RadioButton1.Text = ""
            RadioButton2.Text = ""
            RadioButton3.Text = ""
            Button1.Text = "Fermer le jeu"
        ElseIf RadioButton1.Checked = True And Label1.Text = "Tu avances jusqu’à un lac silencieux où sept coupes flottent dans les airs. 
Chacune renferme une vision différente : richesse, pouvoir, gloire… ou simple illusion. 
Une voix murmure : «Le véritable trésor ne se révèle pas à celui qui choisit ce qui brille le plus, mais à celui qui voit au-delà des apparences.»
Trois visions attirent ton regard. Une seule mérite que tu lui accordes ton attention… 
Mais chacune pourrait te rapprocher du trésor par un chemin différent." Then
            ' Scene of the seven cups on the lake, written by the Roi de Coupe block below when
            ' its third choice is taken.
            PictureBox4.Image = My.Resources._310
            ' The lake scene is reached by opening choice 3, tower choice 1 and Roi de Coupe
            ' choice 3, four clicks after the game starts.
            PictureBox1.Image = My.Resources.Verso
            PictureBox2.Image = My.Resources.Verso
            PictureBox3.Image = My.Resources.Verso
            Label1.Text = "Le souverain t’accueille avec un sourire discret et dépose devant toi un ancien coffre orné des mêmes symboles que son médaillon. 
Lorsque tu l’ouvres, le Trésor du Dix de Denier apparaît dans toute sa splendeur. 
Tu comprends alors que la plus grande richesse appartient à celui qui bâtit son destin avec patience, sagesse et persévérance.
Félicitations! Tu as découvert le Trésor du Dix de Denier et mené ta quête à son terme."
            RadioButton1.Text = ""
            RadioButton2.Text = ""
            RadioButton3.Text = ""
            Button1.Text = "Fermer le jeu"
        ElseIf RadioButton2.Checked = True And Label1.Text = "Tu avances jusqu’à un lac silencieux où sept coupes flottent dans les airs. 
Chacune renferme une vision différente : richesse, pouvoir, gloire… ou simple illusion. 
Une voix murmure : «Le véritable trésor ne se révèle pas à celui qui choisit ce qui brille le plus, mais à celui qui voit au-delà des apparences.»
Trois visions attirent ton regard. Une seule mérite que tu lui accordes ton attention… 
Mais chacune pourrait te rapprocher du trésor par un chemin différent." Then
            PictureBox4.Image = My.Resources._310
            PictureBox1.Image = My.Resources.Verso
            PictureBox2.Image = My.Resources.Verso
            PictureBox3.Image = My.Resources.Verso
            Label1.Text = "Le chevalier s’arrête devant une ancienne pierre gravée et y dépose son médaillon.
Un léger grondement résonne, puis un coffre dissimulé émerge lentement du sol. 
En l’ouvrant, tu découvres le Trésor du Dix de Denier, récompense de ta patience, de ta détermination 
et de chacun des pas qui t’ont conduit jusqu’ici.
Félicitations! Tu as découvert le Trésor du Dix de Denier et mené ta quête à son terme."
            RadioButton1.Text = ""
            RadioButton2.Text = ""
            RadioButton3.Text = ""
            Button1.Text = "Fermer le jeu"
        ElseIf RadioButton3.Checked = True And Label1.Text = "Tu avances jusqu’à un lac silencieux où sept coupes flottent dans les airs. 
Chacune renferme une vision différente : richesse, pouvoir, gloire… ou simple illusion. 
Une voix murmure : «Le véritable trésor ne se révèle pas à celui qui choisit ce qui brille le plus, mais à celui qui voit au-delà des apparences.»
Trois visions attirent ton regard. Une seule mérite que tu lui accordes ton attention… 
Mais chacune pourrait te rapprocher du trésor par un chemin différent." Then
            PictureBox4.Image = My.Resources._310
            PictureBox1.Image = My.Resources.Verso
            PictureBox2.Image = My.Resources.Verso
            PictureBox3.Image = My.Resources.Verso
            Label1.Text = "Après avoir laissé derrière toi les richesses trompeuses, une étrange sérénité t’envahit. 
Devant toi apparaît un ancien coffre que nul regard avide n’aurait pu apercevoir. 
En l’ouvrant, tu découvres le Trésor du Dix de Denier, récompense de celui qui a su renoncer aux apparences pour suivre la véritable voie.
Félicitations! Tu as découvert le Trésor du Dix de Denier et mené ta quête à son terme."
            RadioButton1.Text = ""
            RadioButton2.Text = ""
            RadioButton3.Text = ""
            Button1.Text = "Fermer le jeu"
        ElseIf RadioButton1.Checked = True And Label1.Text = "Après avoir retrouvé tes forces dans le silence du sanctuaire, tu reprends ta route avec un esprit clair et une volonté renouvelée. 
Au sommet d’un vaste escalier de pierre se dresse un imposant trône où siège l’Empereur. 
Son regard inspire le respect et rappelle que les plus grandes réussites reposent sur des fondations solides.
Devant toi apparaissent trois nouvelles voies. 
Chacune t’invitera à développer une qualité essentielle avant de poursuivre ta quête vers le trésor du Dix de Denier." Then
            ' Empereur scene, written by the Roi de Coupe block below when its second choice is
            ' taken.
            PictureBox4.Image = My.Resources._310
            ' The Empereur scene is reached by opening choice 3, tower choice 1 and Roi de Coupe
            ' choice 2.
            PictureBox1.Image = My.Resources.Verso
            PictureBox2.Image = My.Resources.Verso
            PictureBox3.Image = My.Resources.Verso
            Label1.Text = "Le jeune messager te remet le médaillon, qui s’illumine au contact des symboles gravés sur un ancien coffre dissimulé derrière les pierres du palais.
Le verrou cède lentement, révélant le Trésor du Dix de Denier.
Tu comprends que chaque connaissance acquise t’a guidé jusqu’à cette récompense.
Félicitations! Tu as découvert le Trésor du Dix de Denier et mené ta quête à son terme."
            RadioButton1.Text = ""
            RadioButton2.Text = ""
            RadioButton3.Text = ""
            Button1.Text = "Fermer le jeu"
        ElseIf RadioButton2.Checked = True And Label1.Text = "Après avoir retrouvé tes forces dans le silence du sanctuaire, tu reprends ta route avec un esprit clair et une volonté renouvelée. 
Au sommet d’un vaste escalier de pierre se dresse un imposant trône où siège l’Empereur. 
Son regard inspire le respect et rappelle que les plus grandes réussites reposent sur des fondations solides.
Devant toi apparaissent trois nouvelles voies. 
Chacune t’invitera à développer une qualité essentielle avant de poursuivre ta quête vers le trésor du Dix de Denier." Then
            PictureBox4.Image = My.Resources._310
            PictureBox1.Image = My.Resources.Verso
            PictureBox2.Image = My.Resources.Verso
            PictureBox3.Image = My.Resources.Verso
            ' This ending runs to three lines where most run to four. Nothing depends on the
            ' length or line count of an ending.
            Label1.Text = "Après de longs efforts, les derniers fruits d’or tombent doucement de l’arbre. Leurs racines dévoilent un ancien coffre enfoui depuis des siècles. 
En l’ouvrant, tu découvres le Trésor du Dix de Denier, preuve que les plus grandes récompenses naissent de la patience et de la persévérance.
Félicitations! Tu as découvert le Trésor du Dix de Denier et mené ta quête à son terme."
            RadioButton1.Text = ""
            RadioButton2.Text = ""
            RadioButton3.Text = ""
            Button1.Text = "Fermer le jeu"
        ElseIf RadioButton3.Checked = True And Label1.Text = "Après avoir retrouvé tes forces dans le silence du sanctuaire, tu reprends ta route avec un esprit clair et une volonté renouvelée. 
Au sommet d’un vaste escalier de pierre se dresse un imposant trône où siège l’Empereur. 
Son regard inspire le respect et rappelle que les plus grandes réussites reposent sur des fondations solides.
Devant toi apparaissent trois nouvelles voies. 
Chacune t’invitera à développer une qualité essentielle avant de poursuivre ta quête vers le trésor du Dix de Denier." Then
            PictureBox4.Image = My.Resources._310
            PictureBox1.Image = My.Resources.Verso
            PictureBox2.Image = My.Resources.Verso
            PictureBox3.Image = My.Resources.Verso
            Label1.Text = "Après un instant de silence, tu fais confiance à ton intuition plutôt qu’à tes hésitations. 
Les illusions qui t’entouraient se dissipent et dévoilent un ancien coffre resté invisible jusqu’alors.
En l’ouvrant, tu découvres le Trésor du Dix de Denier, récompense de ton discernement et de l’équilibre entre ton cœur et ton esprit.
Félicitations! Tu as découvert le Trésor du Dix de Denier et mené ta quête à son terme."
            RadioButton1.Text = ""
            RadioButton2.Text = ""
            RadioButton3.Text = ""
            Button1.Text = "Fermer le jeu"

        ElseIf RadioButton1.Checked = True And Label1.Text = "Guidé par la lumière de l’Étoile, tu poursuis ton voyage avec une confiance nouvelle. 
Les doutes se dissipent peu à peu, et chaque pas te rapproche de ton objectif. 
Au détour d’un vaste chemin pavé apparaît un ancien char aux roues d’argent." Then
            ' Étoile scene, written by the Roi de Coupe block below when its first choice is
            ' taken.
            PictureBox4.Image = My.Resources._310
            ' The Étoile scene is reached by opening choice 3, tower choice 1 and Roi de Coupe
            ' choice 1.
            PictureBox1.Image = My.Resources.Verso
            PictureBox2.Image = My.Resources.Verso
            PictureBox3.Image = My.Resources.Verso
            Label1.Text = "Malgré la fatigue, tu refuses d’abandonner. 
Les dernières traces laissées par les anciens gardiens te conduisent jusqu’à une porte de pierre oubliée.
Lorsque tu poses la main dessus, elle s’ouvre lentement, révélant le Trésor du Dix de Denier.
Tu comprends alors que ta plus grande force a été de rester debout jusqu’au dernier instant.
Félicitations! Tu as découvert le Trésor du Dix de Denier et mené ta quête à son terme."
            RadioButton1.Text = ""
            RadioButton2.Text = ""
            RadioButton3.Text = ""
            Button1.Text = "Fermer le jeu"
        ElseIf RadioButton2.Checked = True And Label1.Text = "Guidé par la lumière de l’Étoile, tu poursuis ton voyage avec une confiance nouvelle. 
Les doutes se dissipent peu à peu, et chaque pas te rapproche de ton objectif. 
Au détour d’un vaste chemin pavé apparaît un ancien char aux roues d’argent." Then
            PictureBox4.Image = My.Resources._310
            PictureBox1.Image = My.Resources.Verso
            PictureBox2.Image = My.Resources.Verso
            PictureBox3.Image = My.Resources.Verso
            Label1.Text = "Le lion s’écarte paisiblement de ton chemin, comme s’il avait reconnu la force qui grandit en toi.
Derrière lui repose un ancien coffre, intact malgré les siècles.
Lorsque tu le soulèves, il révèle le Trésor du Dix de Denier, récompense de ton courage, de ta patience et de ta confiance en toi.
Félicitations! Tu as découvert le Trésor du Dix de Denier et mené ta quête à son terme."
            RadioButton1.Text = ""
            RadioButton2.Text = ""
            RadioButton3.Text = ""
            Button1.Text = "Fermer le jeu"
        ElseIf RadioButton3.Checked = True And Label1.Text = "Guidé par la lumière de l’Étoile, tu poursuis ton voyage avec une confiance nouvelle. 
Les doutes se dissipent peu à peu, et chaque pas te rapproche de ton objectif. 
Au détour d’un vaste chemin pavé apparaît un ancien char aux roues d’argent." Then
            PictureBox4.Image = My.Resources._310
            PictureBox1.Image = My.Resources.Verso
            PictureBox2.Image = My.Resources.Verso
            PictureBox3.Image = My.Resources.Verso
            Label1.Text = "La souveraine t’adresse un dernier regard, puis incline lentement la tête.
Les illusions qui dissimulaient le passage se dissipent aussitôt, révélant un coffre oublié depuis des siècles.
En l’ouvrant, tu découvres le Trésor du Dix de Denier, récompense de ta sagesse et de la clarté de tes choix.
Félicitations! Tu as découvert le Trésor du Dix de Denier et mené ta quête à son terme."
            RadioButton1.Text = ""
            RadioButton2.Text = ""
            RadioButton3.Text = ""
            Button1.Text = "Fermer le jeu"
        ElseIf RadioButton1.Checked = True And Label1.Text = "Après de longues journées passées à perfectionner ton art, tu atteins une ancienne salle où une épée transperce un cœur de pierre.
Une voix résonne dans le silence : « Nul ne peut atteindre le véritable trésor sans accepter de laisser quelque chose derrière lui. »
Tu comprends que certaines blessures enseignent davantage que les plus grandes victoires. 
Quel choix feras-tu pour poursuivre ta quête?" Then
            ' Scene of the sword in the stone heart, written by the block below that tests the
            ' "savoir-faire" passage, when its third choice is taken.
            PictureBox4.Image = My.Resources._310
            ' The scene of the sword in the stone heart is reached by opening choice 1, river
            ' choice 3 and savoir-faire choice 3.
            PictureBox1.Image = My.Resources.Verso
            ' The tested passage spells "cœur" with the œ ligature and writes "quête?" with no
            ' space before the question mark. A copy typed as "coeur" or with a space would never
            ' match.
            PictureBox2.Image = My.Resources.Verso
            PictureBox3.Image = My.Resources.Verso
            Label1.Text = "En unissant ton savoir à celui des artisans, l’œuvre s’achève et révèle le Trésor du Dix de Denier. 
Tu comprends que les plus grandes richesses se construisent parfois ensemble.
Félicitations! Tu as découvert le Trésor du Dix de Denier et mené ta quête à son terme."
            RadioButton1.Text = ""
            RadioButton2.Text = ""
            RadioButton3.Text = ""
            Button1.Text = "Fermer le jeu"
        ElseIf RadioButton2.Checked = True And Label1.Text = "Après de longues journées passées à perfectionner ton art, tu atteins une ancienne salle où une épée transperce un cœur de pierre.
Une voix résonne dans le silence : « Nul ne peut atteindre le véritable trésor sans accepter de laisser quelque chose derrière lui. »
Tu comprends que certaines blessures enseignent davantage que les plus grandes victoires. 
Quel choix feras-tu pour poursuivre ta quête?" Then
            PictureBox4.Image = My.Resources._310
            PictureBox1.Image = My.Resources.Verso
            PictureBox2.Image = My.Resources.Verso
            PictureBox3.Image = My.Resources.Verso
            Label1.Text = "En trouvant l’équilibre entre les défis et tes ambitions, tu découvres le Trésor du Dix de Denier. 
Tu comprends que la persévérance et l’adaptation ouvrent les portes des plus grandes richesses.
Félicitations! Tu as découvert le Trésor du Dix de Denier et mené ta quête à son terme."
            RadioButton1.Text = ""
            RadioButton2.Text = ""
            RadioButton3.Text = ""
            Button1.Text = "Fermer le jeu"
        ElseIf RadioButton3.Checked = True And Label1.Text = "Après de longues journées passées à perfectionner ton art, tu atteins une ancienne salle où une épée transperce un cœur de pierre.
Une voix résonne dans le silence : « Nul ne peut atteindre le véritable trésor sans accepter de laisser quelque chose derrière lui. »
Tu comprends que certaines blessures enseignent davantage que les plus grandes victoires. 
Quel choix feras-tu pour poursuivre ta quête?" Then
            PictureBox4.Image = My.Resources._310
            PictureBox1.Image = My.Resources.Verso
            PictureBox2.Image = My.Resources.Verso
            PictureBox3.Image = My.Resources.Verso
            ' This ending closes on "Félicitations!" alone, and other endings in the chain close
            ' differently. No code reads the ending wording, only Button1.Text.
            Label1.Text = "En confiant ton destin à la Roue de Fortune, les engrenages du temps révèlent un passage secret. 
Au bout de celui-ci repose le Trésor du Dix de Denier.
Tu comprends que le courage de saisir les bonnes occasions t’a mené jusqu’à cette récompense.
Félicitations!"
            RadioButton1.Text = ""
            RadioButton2.Text = ""
            RadioButton3.Text = ""
            Button1.Text = "Fermer le jeu"
        ElseIf RadioButton1.Checked = True And Label1.Text = "Après avoir surmonté les épreuves qui mettaient ton courage à l’épreuve, tu poursuis ta route jusqu’à un ancien sanctuaire. 
Un sage y distribue des pièces d’or avec une parfaite impartialité. 
Il te rappelle que la richesse ne se mesure pas seulement à ce que l’on possède, mais aussi à ce que l’on choisit d’offrir. 
Pour avancer vers le trésor, tu devras comprendre la valeur de l’équilibre entre donner et recevoir." Then
            ' Sanctuary scene with the sage, written by the "savoir-faire" block below when its
            ' second choice is taken.
            PictureBox4.Image = My.Resources._310
            ' The sanctuary scene with the sage is reached by opening choice 1, river choice 3 and
            ' savoir-faire choice 2.
            PictureBox1.Image = My.Resources.Verso
            PictureBox2.Image = My.Resources.Verso
            PictureBox3.Image = My.Resources.Verso
            Label1.Text = "En tendant la main à celui qui était tombé, tu découvres que la générosité ouvre les portes les plus précieuses. 
Devant toi apparaît le Trésor du Dix de Denier, récompense de ton acte de compassion. 
Félicitations! Tu as découvert le Trésor du Dix de Denier et mené ta quête à son terme."
            RadioButton1.Text = ""
            RadioButton2.Text = ""
            RadioButton3.Text = ""
            Button1.Text = "Fermer le jeu"
        ElseIf RadioButton2.Checked = True And Label1.Text = "Après avoir surmonté les épreuves qui mettaient ton courage à l’épreuve, tu poursuis ta route jusqu’à un ancien sanctuaire. 
Un sage y distribue des pièces d’or avec une parfaite impartialité. 
Il te rappelle que la richesse ne se mesure pas seulement à ce que l’on possède, mais aussi à ce que l’on choisit d’offrir. 
Pour avancer vers le trésor, tu devras comprendre la valeur de l’équilibre entre donner et recevoir." Then
            PictureBox4.Image = My.Resources._310
            PictureBox1.Image = My.Resources.Verso
            PictureBox2.Image = My.Resources.Verso
            PictureBox3.Image = My.Resources.Verso
            Label1.Text = "Depuis la falaise, tu choisis d’aller au-delà de l’horizon plutôt que de rester sur tes acquis. 
Chaque pas te rapproche d’une lumière éclatante où repose enfin le Trésor du Dix de Denier. 
Tu comprends que les plus grandes récompenses attendent ceux qui osent poursuivre leur voyage vers l’inconnu. 
Félicitations! Tu as découvert le Trésor du Dix de Denier et mené ta quête à son terme."
            RadioButton1.Text = ""
            RadioButton2.Text = ""
            RadioButton3.Text = ""
            Button1.Text = "Fermer le jeu"
        ElseIf RadioButton3.Checked = True And Label1.Text = "Après avoir surmonté les épreuves qui mettaient ton courage à l’épreuve, tu poursuis ta route jusqu’à un ancien sanctuaire. 
Un sage y distribue des pièces d’or avec une parfaite impartialité. 
Il te rappelle que la richesse ne se mesure pas seulement à ce que l’on possède, mais aussi à ce que l’on choisit d’offrir. 
Pour avancer vers le trésor, tu devras comprendre la valeur de l’équilibre entre donner et recevoir." Then
            PictureBox4.Image = My.Resources._310
            PictureBox1.Image = My.Resources.Verso
            PictureBox2.Image = My.Resources.Verso
            PictureBox3.Image = My.Resources.Verso
            Label1.Text = "En partageant ce moment de joie avec les voyageurs, tu découvres qu’ils veillaient depuis toujours sur le Trésor du Dix de Denier.
Tu comprends alors que la véritable richesse se trouve autant dans le partage que dans la récompense. 
Félicitations! Tu as découvert le Trésor du Dix de Denier et mené ta quête à son terme."
            RadioButton1.Text = ""
            RadioButton2.Text = ""
            RadioButton3.Text = ""
            Button1.Text = "Fermer le jeu"

        ElseIf RadioButton1.Checked = True And Label1.Text = "En écoutant ton cœur plutôt que la force, tu croyais avoir trouvé la bonne voie. 
Mais une présence obscure surgit de l’ombre. Le Diable t’observe avec un sourire trompeur, prêt à exploiter tes doutes et tes désirs. 
Pour poursuivre ta quête vers le trésor, tu devras reconnaître ce qui cherche à te détourner de toi-même." Then
            ' Diable scene, written by the "savoir-faire" block below when its first choice is
            ' taken.
            PictureBox4.Image = My.Resources._310
            ' The Diable scene is reached by opening choice 1, river choice 3 and savoir-faire
            ' choice 1.
            PictureBox1.Image = My.Resources.Verso
            PictureBox2.Image = My.Resources.Verso
            PictureBox3.Image = My.Resources.Verso
            Label1.Text = "En osant traverser le chaos, tu découvres qu’un passage était caché sous les ruines.
Il te mène jusqu’au Trésor du Dix de Denier, révélé une fois les illusions dissipées. 
Félicitations! Tu as découvert le Trésor du Dix de Denier et mené ta quête à son terme."
            RadioButton1.Text = ""
            RadioButton2.Text = ""
            RadioButton3.Text = ""
            Button1.Text = "Fermer le jeu"
        ElseIf RadioButton2.Checked = True And Label1.Text = "En écoutant ton cœur plutôt que la force, tu croyais avoir trouvé la bonne voie. 
Mais une présence obscure surgit de l’ombre. Le Diable t’observe avec un sourire trompeur, prêt à exploiter tes doutes et tes désirs. 
Pour poursuivre ta quête vers le trésor, tu devras reconnaître ce qui cherche à te détourner de toi-même." Then
            PictureBox4.Image = My.Resources._310
            PictureBox1.Image = My.Resources.Verso
            PictureBox2.Image = My.Resources.Verso
            PictureBox3.Image = My.Resources.Verso
            Label1.Text = "En prenant le temps d’observer ce qui t’était réellement offert, tu découvres un passage oublié menant au Trésor du Dix de Denier.
Tu comprends alors que les plus grandes récompenses se révèlent à ceux qui savent regarder au-delà des apparences. 
Félicitations! Tu as découvert le Trésor du Dix de Denier et mené ta quête à son terme."
            RadioButton1.Text = ""
            RadioButton2.Text = ""
            RadioButton3.Text = ""
            Button1.Text = "Fermer le jeu"
        ElseIf RadioButton3.Checked = True And Label1.Text = "En écoutant ton cœur plutôt que la force, tu croyais avoir trouvé la bonne voie. 
Mais une présence obscure surgit de l’ombre. Le Diable t’observe avec un sourire trompeur, prêt à exploiter tes doutes et tes désirs. 
Pour poursuivre ta quête vers le trésor, tu devras reconnaître ce qui cherche à te détourner de toi-même." Then
            PictureBox4.Image = My.Resources._310
            PictureBox1.Image = My.Resources.Verso
            PictureBox2.Image = My.Resources.Verso
            PictureBox3.Image = My.Resources.Verso
            Label1.Text = "En ouvrant enfin les yeux sur la lumière qui t’entourait, tu découvres un passage menant au Trésor du Dix de Denier. 
Tu comprends alors que la véritable richesse était restée devant toi depuis le début.
Félicitations! Tu as découvert le Trésor du Dix de Denier et mené ta quête à son terme."
            RadioButton1.Text = ""
            RadioButton2.Text = ""
            RadioButton3.Text = ""
            Button1.Text = "Fermer le jeu"
        ElseIf RadioButton1.Checked = True And Label1.Text = "Après avoir suivi la voie du Cinq d’Épée, tu découvres que la victoire obtenue n’était qu’une illusion. Le trésor reste hors de portée,
et le doute s’installe. C’est alors qu’un étrange voyageur apparaît devant toi. Le Fou sourit comme s’il connaissait déjà ton destin.
D’un geste, il fait apparaître trois nouvelles épreuves. Chacune t’offrira une leçon différente, 
mais une seule te rapprochera réellement du trésor du Dix de Denier." Then
            ' Fou scene, written by the Amoureux block below when its third choice is taken.
            PictureBox4.Image = My.Resources._310
            ' The Fou scene is reached by opening choice 1, river choice 2 and Amoureux choice 3.
            PictureBox1.Image = My.Resources.Verso
            PictureBox2.Image = My.Resources.Verso
            PictureBox3.Image = My.Resources.Verso
            Label1.Text = "En croyant en tes capacités, tu découvres un passage que les autres n’osaient pas emprunter. Il te conduit jusqu’au Trésor du Dix de Denier. 
Tu comprends alors que la confiance et la détermination étaient les véritables clés de cette récompense.
Félicitations! Tu as découvert le Trésor du Dix de Denier et mené ta quête à son terme."
            RadioButton1.Text = ""
            RadioButton2.Text = ""
            RadioButton3.Text = ""
            Button1.Text = "Fermer le jeu"
        ElseIf RadioButton2.Checked = True And Label1.Text = "Après avoir suivi la voie du Cinq d’Épée, tu découvres que la victoire obtenue n’était qu’une illusion. Le trésor reste hors de portée,
et le doute s’installe. C’est alors qu’un étrange voyageur apparaît devant toi. Le Fou sourit comme s’il connaissait déjà ton destin.
D’un geste, il fait apparaître trois nouvelles épreuves. Chacune t’offrira une leçon différente, 
mais une seule te rapprochera réellement du trésor du Dix de Denier." Then
            PictureBox4.Image = My.Resources._310
            PictureBox1.Image = My.Resources.Verso
            PictureBox2.Image = My.Resources.Verso
            PictureBox3.Image = My.Resources.Verso
            Label1.Text = "En acceptant l’aide de ceux qui croisent ta route, tu découvres un passage secret menant au Trésor du Dix de Denier. 
Tu comprends alors que certaines plus grandes récompenses se trouvent grâce à l’union des forces et au partage des connaissances.
Félicitations! Tu as découvert le Trésor du Dix de Denier et mené ta quête à son terme."
            RadioButton1.Text = ""
            RadioButton2.Text = ""
            RadioButton3.Text = ""
            Button1.Text = "Fermer le jeu"
        ElseIf RadioButton3.Checked = True And Label1.Text = "Après avoir suivi la voie du Cinq d’Épée, tu découvres que la victoire obtenue n’était qu’une illusion. Le trésor reste hors de portée,
et le doute s’installe. C’est alors qu’un étrange voyageur apparaît devant toi. Le Fou sourit comme s’il connaissait déjà ton destin.
D’un geste, il fait apparaître trois nouvelles épreuves. Chacune t’offrira une leçon différente, 
mais une seule te rapprochera réellement du trésor du Dix de Denier." Then
            PictureBox4.Image = My.Resources._310
            PictureBox1.Image = My.Resources.Verso
            PictureBox2.Image = My.Resources.Verso
            PictureBox3.Image = My.Resources.Verso
            Label1.Text = "Grâce à ta détermination et à ton sang-froid, tu franchis la dernière épreuve. 
Devant toi apparaît le Trésor du Dix de Denier, récompense de ta persévérance et de ton courage. 
Félicitations! Tu as découvert le Trésor du Dix de Denier et mené ta quête à son terme."
            RadioButton1.Text = ""
            RadioButton2.Text = ""
            RadioButton3.Text = ""
            Button1.Text = "Fermer le jeu"

        ElseIf RadioButton1.Checked = True And Label1.Text = "Après avoir choisi la voie du Neuf de Denier, tu comprends que la patience et les efforts t’ont permis d’acquérir bien plus que des richesses. 
Ils t’ont donné les connaissances nécessaires pour poursuivre ta quête. Au cœur d’une ancienne clairière, 
un mystérieux Magicien t’attend devant une table couverte d’objets énigmatiques. Son regard semble lire en toi.D’un geste, 
il fait apparaître trois nouveaux chemins. Un seul te rapprochera du trésor du Dix de Denier." Then
            ' Magicien scene, written by the Amoureux block below when its second choice is taken.
            PictureBox4.Image = My.Resources._310
            ' The Magicien scene is reached by opening choice 1, river choice 2 and Amoureux
            ' choice 2.
            PictureBox1.Image = My.Resources.Verso
            PictureBox2.Image = My.Resources.Verso
            PictureBox3.Image = My.Resources.Verso
            Label1.Text = "Guidé par le Chevalier de Coupe, tu as suivi ton intuition jusqu’au bout.
Derrière une porte oubliée repose le Trésor du Dix de Denier, brillant d’un éclat incomparable.
En l’ouvrant, tu comprends que la confiance en ton cœur t’a conduit jusqu’à cette récompense.
Félicitations! Tu as découvert le Trésor du Dix de Denier et mené ta quête à son terme."
            RadioButton1.Text = ""
            RadioButton2.Text = ""
            RadioButton3.Text = ""
            Button1.Text = "Fermer le jeu"
        ElseIf RadioButton2.Checked = True And Label1.Text = "Après avoir choisi la voie du Neuf de Denier, tu comprends que la patience et les efforts t’ont permis d’acquérir bien plus que des richesses. 
Ils t’ont donné les connaissances nécessaires pour poursuivre ta quête. Au cœur d’une ancienne clairière, 
un mystérieux Magicien t’attend devant une table couverte d’objets énigmatiques. Son regard semble lire en toi.D’un geste, 
il fait apparaître trois nouveaux chemins. Un seul te rapprochera du trésor du Dix de Denier." Then
            PictureBox4.Image = My.Resources._310
            PictureBox1.Image = My.Resources.Verso
            PictureBox2.Image = My.Resources.Verso
            PictureBox3.Image = My.Resources.Verso
            ' This ending, like the one in the next arm, has no closing congratulation. The win is
            ' still marked by the top card and by Button1.Text, which is what the close test
            ' reads.
            Label1.Text = "En acceptant de voir les choses autrement, tu découvres un passage resté invisible jusque-là. 
Au bout de celui-ci repose le Trésor du Dix de Denier. 
Tu comprends alors que la patience et un regard nouveau t’ont conduit jusqu’à cette récompense."
            RadioButton1.Text = ""
            RadioButton2.Text = ""
            RadioButton3.Text = ""
            Button1.Text = "Fermer le jeu"
        ElseIf RadioButton3.Checked = True And Label1.Text = "Après avoir choisi la voie du Neuf de Denier, tu comprends que la patience et les efforts t’ont permis d’acquérir bien plus que des richesses. 
Ils t’ont donné les connaissances nécessaires pour poursuivre ta quête. Au cœur d’une ancienne clairière, 
un mystérieux Magicien t’attend devant une table couverte d’objets énigmatiques. Son regard semble lire en toi.D’un geste, 
il fait apparaître trois nouveaux chemins. Un seul te rapprochera du trésor du Dix de Denier." Then
            PictureBox4.Image = My.Resources._310
            PictureBox1.Image = My.Resources.Verso
            PictureBox2.Image = My.Resources.Verso
            PictureBox3.Image = My.Resources.Verso
            Label1.Text = "Grâce à ta vigilance et à ton esprit d’observation, tu découvres un indice que personne n’avait remarqué. 
Il te mène jusqu’au Trésor du Dix de Denier. 
Tu comprends alors que la curiosité et la réflexion t’ont ouvert la voie vers cette récompense."
            RadioButton1.Text = ""
            RadioButton2.Text = ""
            RadioButton3.Text = ""
            Button1.Text = "Fermer le jeu"
        ElseIf RadioButton1.Checked = True And Label1.Text = "Les souvenirs t’ont rappelé qui tu étais vraiment. Fort de cette nouvelle confiance, 
tu poursuis ton chemin jusqu’à une clairière où une étrange pièce d’or scintille sous les premiers rayons du soleil.
Tu comprends que le véritable trésor ne se révèle qu’à ceux qui savent tirer des leçons de leur passé. Trois nouvelles voies s’offrent à toi. 
Chacune pourrait te rapprocher du trésor… ou t’en éloigner à jamais." Then
            ' Souvenirs scene, written by the Amoureux block below when its first choice is taken.
            PictureBox4.Image = My.Resources._310
            ' The Souvenirs scene is reached by opening choice 1, river choice 2 and Amoureux
            ' choice 1.
            PictureBox1.Image = My.Resources.Verso
            PictureBox2.Image = My.Resources.Verso
            PictureBox3.Image = My.Resources.Verso
            ' Endings word their last sentence freely, as here. Only the button text set a few
            ' lines below decides what the next click does.
            Label1.Text = "Après avoir franchi le cercle du Monde, une ancienne porte s’ouvre devant toi. 
Au centre d’une salle oubliée repose le légendaire trésor du Dix de Denier. 
Tu comprends que chacune de tes épreuves t’a conduit jusqu’ici. Le coffre s’ouvre dans un éclat doré : ta quête est enfin accomplie. 
Félicitations, tu as découvert le trésor."
            RadioButton1.Text = ""
            RadioButton2.Text = ""
            RadioButton3.Text = ""
            Button1.Text = "Fermer le jeu"
        ElseIf RadioButton2.Checked = True And Label1.Text = "Les souvenirs t’ont rappelé qui tu étais vraiment. Fort de cette nouvelle confiance, 
tu poursuis ton chemin jusqu’à une clairière où une étrange pièce d’or scintille sous les premiers rayons du soleil.
Tu comprends que le véritable trésor ne se révèle qu’à ceux qui savent tirer des leçons de leur passé. Trois nouvelles voies s’offrent à toi. 
Chacune pourrait te rapprocher du trésor… ou t’en éloigner à jamais." Then
            PictureBox4.Image = My.Resources._310
            PictureBox1.Image = My.Resources.Verso
            PictureBox2.Image = My.Resources.Verso
            PictureBox3.Image = My.Resources.Verso
            Label1.Text = "Les paroles de la Reine de Denier résonnent encore dans ton esprit lorsque tu aperçois un ancien coffre de pierre.
En l’ouvrant, tu découvres le légendaire trésor du Dix de Denier. 
Tu comprends alors que la patience, la persévérance et la sagesse t’ont guidé jusqu’à cette récompense.
Ta quête est enfin accomplie."
            RadioButton1.Text = ""
            RadioButton2.Text = ""
            RadioButton3.Text = ""
            Button1.Text = "Fermer le jeu"
        ElseIf RadioButton3.Checked = True And Label1.Text = "Les souvenirs t’ont rappelé qui tu étais vraiment. Fort de cette nouvelle confiance, 
tu poursuis ton chemin jusqu’à une clairière où une étrange pièce d’or scintille sous les premiers rayons du soleil.
Tu comprends que le véritable trésor ne se révèle qu’à ceux qui savent tirer des leçons de leur passé. Trois nouvelles voies s’offrent à toi. 
Chacune pourrait te rapprocher du trésor… ou t’en éloigner à jamais." Then
            PictureBox4.Image = My.Resources._310
            PictureBox1.Image = My.Resources.Verso
            PictureBox2.Image = My.Resources.Verso
            PictureBox3.Image = My.Resources.Verso
            Label1.Text = "Après avoir quitté le foyer du Dix de Coupe, tu poursuis ta quête avec détermination. 
Au bout du sentier, un ancien coffre t’attend. En l’ouvrant, tu découvres le légendaire trésor du Dix de Denier. 
Tu comprends alors que le bonheur était au bout de ton voyage, et que ta persévérance t’a permis d’accomplir ta quête."
            RadioButton1.Text = ""
            RadioButton2.Text = ""
            RadioButton3.Text = ""
            Button1.Text = "Fermer le jeu"

        ElseIf Button1.Text = "Fermer le jeu" Then
            ' Reached only when Label1 holds none of the twelve scene texts above and the button
            ' reads "Fermer le jeu", which only the victory branches set. Close does not leave
            ' this handler. The blocks below are still tested, but a victory text and empty choice
            ' texts match none of them, so nothing else changes.
            Me.Close()
        End If

        ' Roi de Coupe scene, written by the tower block below when its first choice is taken.
        ' Each choice here leads to one of the scenes in the victory chain above, so this block
        ' must stay below that chain and above the tower block.
        If RadioButton1.Checked = True And Label1.Text = "Après avoir franchi les portes sacrées du Hiérophante, tu gravis les marches d’un ancien sanctuaire. 
Là t’attend un roi assis sur un trône entouré d’eaux calmes. Son regard est paisible, mais semble lire au plus profond de ton âme.
Sans prononcer un mot, il te tend une coupe d’argent. Dès que tu l’acceptes, une chaleur réconfortante t’envahit et trois nouveaux 
chemins apparaissent devant toi. Le Roi de Coupe te met à l’épreuve : seule la voie qui correspond à ton véritable cœur 
te rapprochera du trésor de la Roue de Fortune." Then
            ' Only Label1.Text is tested for the scene built here. The choice texts set in each
            ' branch are shown to the player but never compared, so they can be edited freely; the
            ' passage cannot. First choice leads to the Étoile scene.
            PictureBox4.Image = My.Resources._8
            ' No defeat can be reached from the Roi de Coupe scene. Each of its arms writes a
            ' victory-chain scene, so the player is two clicks from an ending.
            PictureBox1.Image = My.Resources._19
            PictureBox2.Image = My.Resources._1
            PictureBox3.Image = My.Resources._413
            ' Comparison with = is on the whole string, character for character. The line breaks
            ' the multi-line literal carries, trailing spaces such as the one after "nouvelle."
            ' and the typographic apostrophe ’ all count. The copies in the Étoile arms must
            ' therefore be edited together with this one.
            Label1.Text = "Guidé par la lumière de l’Étoile, tu poursuis ton voyage avec une confiance nouvelle. 
Les doutes se dissipent peu à peu, et chaque pas te rapproche de ton objectif. 
Au détour d’un vaste chemin pavé apparaît un ancien char aux roues d’argent."
            ' Setting a radio button's Text does not change its Checked state. RadioButton1 stays
            ' checked from the Roi de Coupe choice just made, so pressing the button again at once
            ' picks this first choice on the Étoile scene.
            RadioButton1.Text = "Tu remarques les traces d’anciens voyageurs ayant protégé ce passage avant toi. Malgré la fatigue, tu sens qu’il reste encore une dernière épreuve à franchir. Resteras-tu vigilant jusqu’au bout?"
            RadioButton2.Text = "Le Chariot ralentit devant un immense lion qui garde le passage. Tu comprends rapidement que cette créature ne se vaincra ni par la peur ni par la violence. Seul un cœur calme permettra d’ouvrir la route vers le trésor."
            RadioButton3.Text = "Le conducteur du Chariot te conduit devant une souveraine dont le regard perce les illusions. Elle t’invite à laisser de côté les doutes et à choisir avec lucidité. Une décision claire pourrait te rapprocher du trésor… tandis qu’une erreur pourrait t’en éloigner définitivement."
        ElseIf RadioButton2.Checked = True And Label1.Text = "Après avoir franchi les portes sacrées du Hiérophante, tu gravis les marches d’un ancien sanctuaire. 
Là t’attend un roi assis sur un trône entouré d’eaux calmes. Son regard est paisible, mais semble lire au plus profond de ton âme.
Sans prononcer un mot, il te tend une coupe d’argent. Dès que tu l’acceptes, une chaleur réconfortante t’envahit et trois nouveaux 
chemins apparaissent devant toi. Le Roi de Coupe te met à l’épreuve : seule la voie qui correspond à ton véritable cœur 
te rapprochera du trésor de la Roue de Fortune." Then
            ' Second choice leads to the Empereur scene.
            PictureBox4.Image = My.Resources._015
            ' Because the second choice was made, RadioButton2 stays checked on the Empereur
            ' scene. An immediate second press gives the orchard ending of the Empereur's second
            ' arm.
            PictureBox1.Image = My.Resources._311
            PictureBox2.Image = My.Resources._37
            PictureBox3.Image = My.Resources._42
            ' The Empereur passage ends three of its lines with a space, after "renouvelée.",
            ' "l’Empereur." and "voies.". Each of those spaces must also be in the three copies
            ' tested in the victory chain.
            Label1.Text = "Après avoir retrouvé tes forces dans le silence du sanctuaire, tu reprends ta route avec un esprit clair et une volonté renouvelée. 
Au sommet d’un vaste escalier de pierre se dresse un imposant trône où siège l’Empereur. 
Son regard inspire le respect et rappelle que les plus grandes réussites reposent sur des fondations solides.
Devant toi apparaissent trois nouvelles voies. 
Chacune t’invitera à développer une qualité essentielle avant de poursuivre ta quête vers le trésor du Dix de Denier."
            RadioButton1.Text = "Un jeune messager te présente un ancien médaillon gravé des mêmes symboles que ceux aperçus auprès de la Reine de Denier. Il t’invite à approfondir tes connaissances, car chaque découverte pourrait t’aider à reconnaître les indices menant aux plus grands trésors."
            RadioButton2.Text = "Tu découvres un verger où les fruits d’or mûrissent lentement. L’Empereur te rappelle que certaines récompenses ne s’obtiennent qu’après de longs efforts. Accepteras-tu de poursuivre ton œuvre avec patience afin d’en récolter tous les fruits?"
            RadioButton3.Text = "À la sortie du palais, deux passages parfaitement semblables se présentent devant toi. Une mystérieuse gardienne aux yeux bandés t’explique que certaines décisions ne peuvent être prises uniquement avec la raison. Il te faudra écouter ton instinct avant de poursuivre ton voyage."
        ElseIf RadioButton3.Checked = True And Label1.Text = "Après avoir franchi les portes sacrées du Hiérophante, tu gravis les marches d’un ancien sanctuaire. 
Là t’attend un roi assis sur un trône entouré d’eaux calmes. Son regard est paisible, mais semble lire au plus profond de ton âme.
Sans prononcer un mot, il te tend une coupe d’argent. Dès que tu l’acceptes, une chaleur réconfortante t’envahit et trois nouveaux 
chemins apparaissent devant toi. Le Roi de Coupe te met à l’épreuve : seule la voie qui correspond à ton véritable cœur 
te rapprochera du trésor de la Roue de Fortune." Then
            ' Third choice leads to the lake scene. The passage written here must stay equal to
            ' the three copies tested in the victory chain.
            PictureBox4.Image = My.Resources._27
            ' RadioButton3 stays checked on the lake scene, so pressing again without choosing
            ' leads to the ending of the lake's third arm.
            PictureBox1.Image = My.Resources._314
            PictureBox2.Image = My.Resources._312
            PictureBox3.Image = My.Resources._28
            ' This passage puts no spaces inside its guillemets, as in «Le véritable…», while
            ' other passages do. Every copy must follow this literal as written, not the style of
            ' its neighbours.
            Label1.Text = "Tu avances jusqu’à un lac silencieux où sept coupes flottent dans les airs. 
Chacune renferme une vision différente : richesse, pouvoir, gloire… ou simple illusion. 
Une voix murmure : «Le véritable trésor ne se révèle pas à celui qui choisit ce qui brille le plus, mais à celui qui voit au-delà des apparences.»
Trois visions attirent ton regard. Une seule mérite que tu lui accordes ton attention… 
Mais chacune pourrait te rapprocher du trésor par un chemin différent."
            RadioButton1.Text = "Un souverain t’observe depuis son trône, entouré de richesses acquises avec patience et sagesse. Son regard t’invite à découvrir si la véritable prospérité est la clé qui mène au trésor."
            RadioButton2.Text = "Un chevalier avance lentement, tenant un ancien médaillon gravé du même symbole que celui aperçu dans les visions. Il t’invite à le suivre, convaincu que la persévérance révèle les secrets que la précipitation ignore."
            RadioButton3.Text = "Une silhouette s’éloigne sous la lumière de la lune, laissant derrière elle des coupes pourtant précieuses. Elle semble avoir compris que certaines richesses doivent être abandonnées pour poursuivre la véritable quête du trésor."
        End If

        ' Scene of the guardian pouring water between cups, written by the river block below when
        ' its third choice is taken. It must stay above the river block for the ordering rule to
        ' hold.
        If RadioButton1.Checked = True And Label1.Text = "Après avoir perfectionné ton savoir-faire, tu poursuis ta quête avec confiance. Au détour d’un sentier, 
une mystérieuse gardienne verse une eau scintillante d’une coupe à l’autre. Tu comprends que le véritable trésor ne récompense 
pas seulement le travail, mais aussi l’équilibre. 
Trois chemins s’ouvrent devant toi. Lequel choisiras-tu ?" Then
            ' First choice leads to the Diable scene. The passage written here is tested three
            ' times in the victory chain, and all copies must match.
            PictureBox4.Image = My.Resources._9
            ' Like the Roi de Coupe block, this one writes only victory-chain scenes. From the
            ' river scene's third choice onward, no defeat remains on the route.
            PictureBox1.Image = My.Resources._7
            PictureBox2.Image = My.Resources._24
            PictureBox3.Image = My.Resources._335
            ' The Diable passage ends its first line with a space after "voie.". The three copies
            ' tested in the victory chain carry it too.
            Label1.Text = "En écoutant ton cœur plutôt que la force, tu croyais avoir trouvé la bonne voie. 
Mais une présence obscure surgit de l’ombre. Le Diable t’observe avec un sourire trompeur, prêt à exploiter tes doutes et tes désirs. 
Pour poursuivre ta quête vers le trésor, tu devras reconnaître ce qui cherche à te détourner de toi-même."
            RadioButton1.Text = "Une vieille tour se dresse devant toi. Son sommet est frappé par la foudre et les pierres s’effondrent une à une. Une voix murmure que certaines illusions doivent être détruites avant de pouvoir avancer. Oseras-tu entrer malgré le chaos ?"
            RadioButton2.Text = "Dans un jardin silencieux, trois coupes reposent devant toi tandis qu’une quatrième apparaît lentement dans la lumière. Le Diable t’incite à détourner le regard, mais ton intuition te souffle qu’une occasion précieuse pourrait t’échapper. Prendras-tu le temps de voir ce qui t’est réellement offert?"
            RadioButton3.Text = "Deux voyageurs avancent péniblement sous le froid, ignorant la lumière qui brille derrière une fenêtre. Le Diable nourrit leur sentiment de manque, mais l’espoir n’est jamais loin pour celui qui ose lever les yeux. Les rejoindras-tu afin de découvrir ce qu’ils n’ont pas encore vu?"
        ElseIf RadioButton2.Checked = True And Label1.Text = "Après avoir perfectionné ton savoir-faire, tu poursuis ta quête avec confiance. Au détour d’un sentier, 
une mystérieuse gardienne verse une eau scintillante d’une coupe à l’autre. Tu comprends que le véritable trésor ne récompense 
pas seulement le travail, mais aussi l’équilibre. 
Trois chemins s’ouvrent devant toi. Lequel choisiras-tu ?" Then
            ' Second choice leads to the sanctuary scene with the sage.
            PictureBox4.Image = My.Resources._36
            PictureBox1.Image = My.Resources._410
            PictureBox2.Image = My.Resources._13
            PictureBox3.Image = My.Resources._144
            ' The sanctuary passage has a trailing space at the end of each of its first three
            ' lines. It is compared as a whole by the three sanctuary arms of the victory chain.
            Label1.Text = "Après avoir surmonté les épreuves qui mettaient ton courage à l’épreuve, tu poursuis ta route jusqu’à un ancien sanctuaire. 
Un sage y distribue des pièces d’or avec une parfaite impartialité. 
Il te rappelle que la richesse ne se mesure pas seulement à ce que l’on possède, mais aussi à ce que l’on choisit d’offrir. 
Pour avancer vers le trésor, tu devras comprendre la valeur de l’équilibre entre donner et recevoir."
            RadioButton1.Text = "Au détour d’un sentier, tu découvres un voyageur vaincu, allongé au sol. Son échec semble total, mais une faible lueur apparaît à l’horizon. Lui tendras-tu la main afin de lui offrir une nouvelle chance, ou poursuivras-tu seul ta route?"
            RadioButton2.Text = "Depuis une falaise, tu observes des terres encore inexplorées. Ton expérience t’a préparé à aller plus loin, mais un nouveau voyage exige confiance et patience. Choisiras-tu de quitter ce que tu connais pour découvrir ce qui t’attend au-delà de l’horizon?"
            RadioButton3.Text = "Au cœur d’une clairière décorée de fleurs, des voyageurs célèbrent leur réussite après un long périple. Ils t’invitent à partager ce moment de joie avant de reprendre la quête. Accepteras-tu cette pause pour reprendre des forces et échanger avec ceux qui ont eux aussi parcouru un long chemin?"
        ElseIf RadioButton3.Checked = True And Label1.Text = "Après avoir perfectionné ton savoir-faire, tu poursuis ta quête avec confiance. Au détour d’un sentier, 
une mystérieuse gardienne verse une eau scintillante d’une coupe à l’autre. Tu comprends que le véritable trésor ne récompense 
pas seulement le travail, mais aussi l’équilibre. 
Trois chemins s’ouvrent devant toi. Lequel choisiras-tu ?" Then
            ' Third choice leads to the scene of the sword in the stone heart.
            PictureBox4.Image = My.Resources._43
            PictureBox1.Image = My.Resources._33
            PictureBox2.Image = My.Resources._32
            PictureBox3.Image = My.Resources._021
            ' The "cœur" ligature in this passage and the lack of a space in "quête?" must match
            ' the three copies in the victory chain exactly.
            Label1.Text = "Après de longues journées passées à perfectionner ton art, tu atteins une ancienne salle où une épée transperce un cœur de pierre.
Une voix résonne dans le silence : « Nul ne peut atteindre le véritable trésor sans accepter de laisser quelque chose derrière lui. »
Tu comprends que certaines blessures enseignent davantage que les plus grandes victoires. 
Quel choix feras-tu pour poursuivre ta quête?"
            RadioButton1.Text = "Au fond d’une forge oubliée, plusieurs artisans unissent leurs talents pour bâtir une œuvre remarquable. Tu réalises que certaines épreuves sont plus faciles à surmonter lorsque chacun apporte son savoir. Accepteras-tu de collaborer afin d’apprendre une nouvelle façon d’avancer?"
            RadioButton2.Text = "Près d’un vieux quai, un voyageur fait tourner deux pièces entre ses mains sans jamais en laisser tomber une seule. Il semble danser avec les imprévus plutôt que les craindre. Sauras-tu trouver l’équilibre entre tes ambitions et les obstacles qui se dresseront devant toi?"
            RadioButton3.Text = "Au sommet d’une colline, une immense roue ancienne tourne lentement sous la lumière du ciel. Tu sens que le destin est en mouvement et qu’un choix pourrait transformer le cours de ton aventure. Oseras-tu remettre ton avenir entre les mains de la fortune pour te rapprocher du trésor?"
        End If

        ' Neuf d'Épée scene, written by the tower block below when its second choice is taken. All
        ' three of its targets are scenes in the victory chain.
        If RadioButton1.Checked = True And Label1.Text = "Après une nuit tourmentée, les sombres visions du Neuf d’Épée finissent par s’effacer. 
Une immense trompette résonne dans le ciel et fait vibrer toute la vallée. Tu comprends que tes peurs n’étaient qu’une épreuve.
Trois chemins apparaissent devant toi… mais un seul te rapprochera de ton destin." Then
            ' First choice leads to the Jugement scene.
            PictureBox4.Image = My.Resources._2
            ' The Neuf d'Épée scene is reached with RadioButton2 checked, from the tower's second
            ' choice. A second press without a new selection therefore skips this arm and runs the
            ' next one.
            PictureBox1.Image = My.Resources._12
            PictureBox2.Image = My.Resources._21
            PictureBox3.Image = My.Resources._16
            ' The Jugement passage uses the single ellipsis character in "chemin… elle". A copy
            ' typed with three separate dots would no longer match the victory-chain arms.
            Label1.Text = "La trompette du Jugement s’est tue, mais son écho résonne encore dans ton esprit. 
Ton alliance t’a rappelé qu’aucune grande quête ne se mène seul. 
À présent, une flamme surgit devant toi : l’As de Bâton. Cette lumière ne montre pas le chemin… elle éveille la volonté de le créer. 
Celui qui ose agir avec courage découvrira de nouvelles pistes vers le trésor."
            RadioButton1.Text = "Tu saisis une lame à l’éclat pur. En coupant les illusions qui obscurcissent ton esprit, tu espères révéler une vérité capable de te rapprocher du trésor."
            RadioButton2.Text = "Tu entres dans une salle où des coupes débordent d’abondance. Peut-être qu’en comprenant ce qui mérite réellement d’être désiré, tu découvriras un nouvel indice sur la quête."
            RadioButton3.Text = "Tu enfourches ta monture et poursuis la lumière sans hésiter. Ton audace pourrait te conduire vers une découverte inattendue… à condition de garder les yeux ouverts sur les signes qui jalonnent ton voyage."
        ElseIf RadioButton2.Checked = True And Label1.Text = "Après une nuit tourmentée, les sombres visions du Neuf d’Épée finissent par s’effacer. 
Une immense trompette résonne dans le ciel et fait vibrer toute la vallée. Tu comprends que tes peurs n’étaient qu’une épreuve.
Trois chemins apparaissent devant toi… mais un seul te rapprochera de ton destin." Then
            ' Second choice leads to the Valet de Coupe scene.
            PictureBox4.Image = My.Resources._211
            PictureBox1.Image = My.Resources._3
            PictureBox2.Image = My.Resources._014
            PictureBox3.Image = My.Resources._15
            ' The Valet de Coupe passage has a trailing space after "lueur." on its first line. It
            ' exists in four copies: this one and the three tested in the victory chain.
            Label1.Text = "Les fleurs s’écartent pour révéler un jeune messager tenant une coupe d’où émane une étrange lueur. 
Le Valet de Coupe t’observe avec bienveillance. Tu sens qu’un nouveau secret du trésor est à portée de main.
Trois possibilités s’offrent désormais à toi."
            RadioButton1.Text = "Tu suis une faible lueur qui disparaît dans la brume. Les ombres brouillent tes repères, mais ton intuition pourrait te révéler ce que tes yeux ne voient pas."
            RadioButton2.Text = "Tu avances vers une lumière éclatante qui réchauffe la vallée. Chaque rayon semble illuminer un indice oublié et te rapprocher d’une nouvelle piste vers le trésor."
            RadioButton3.Text = "Des aventuriers se disputent un ancien fragment de carte. Tu peux tenter de comprendre la raison de leur affrontement : au cœur du conflit se cache peut-être une information précieuse pour poursuivre ta quête."
        ElseIf RadioButton3.Checked = True And Label1.Text = "Après une nuit tourmentée, les sombres visions du Neuf d’Épée finissent par s’effacer. 
Une immense trompette résonne dans le ciel et fait vibrer toute la vallée. Tu comprends que tes peurs n’étaient qu’une épreuve.
Trois chemins apparaissent devant toi… mais un seul te rapprochera de ton destin." Then
            ' Third choice leads to the scene that opens the victory chain.
            PictureBox4.Image = My.Resources._11
            PictureBox1.Image = My.Resources._41
            PictureBox2.Image = My.Resources._29
            PictureBox3.Image = My.Resources._412
            ' This passage keeps a space after "sens." at the end of its first line and spaces
            ' inside its guillemets. The three As-scene arms at the top of the victory chain test
            ' exactly this text.
            Label1.Text = "Les informations que tu as recueillies en silence prennent enfin tout leur sens. 
Devant toi apparaît l’As de Bâton, dont la flamme danse sans jamais vaciller.
Une voix murmure : « Une idée ne vaut rien si elle n’est jamais mise à l’épreuve. La véritable découverte appartient à celui qui ose agir. »
Tu sens qu’il est temps de transformer tes découvertes en décisions. Trois possibilités s’offrent à toi."
            RadioButton1.Text = "Tu dégaines une épée étincelante pour trancher le doute. Une vérité oubliée pourrait enfin apparaître et dévoiler une nouvelle piste vers le trésor."
            RadioButton2.Text = "Tu découvres une salle où neuf coupes brillent d’un éclat paisible. En prenant le temps d’observer ce lieu, tu pourrais comprendre quel désir mérite réellement d’être poursuivi."
            RadioButton3.Text = "Tu poursuis la flamme sans ralentir. Ton courage te pousse à avancer rapidement, persuadé qu’une nouvelle découverte attend ceux qui n’hésitent pas à passer à l’action."
        End If

        ' Amoureux scene, written by the river block below when its second choice is taken. It
        ' must stay above that block for the ordering rule to hold.
        If RadioButton1.Checked = True And Label1.Text = "Après avoir brisé les chaînes de tes propres illusions, la forêt s’ouvre enfin devant toi. Au détour d’un sentier baigné d’une lumière douce, 
deux présences mystérieuses t’attendent. L’une semble te promettre la sécurité et le confort, l’autre t’invite à suivre une voie inconnue où le trésor 
pourrait enfin se révéler. La carte des Amoureux n’est pas seulement celle de l’amour : elle est celle du choix. Désormais, ce n’est ni la force ni 
la chance qui guideront ton destin, mais la sincérité de ton cœur. Quelle voie l’hermine choisira-t-elle pour poursuivre sa quête du 
trésor de la Roue de Fortune?" Then
            ' First choice leads to the Souvenirs scene.
            PictureBox4.Image = My.Resources._31
            ' Every choice on the Amoureux scene leads into the victory chain, so reaching it
            ' through the river's second choice rules out any defeat.
            PictureBox1.Image = My.Resources._012
            PictureBox2.Image = My.Resources._313
            PictureBox3.Image = My.Resources._210
            ' The Souvenirs passage uses the single ellipsis character in "trésor… ou" and ends
            ' two of its lines with a space. All of this must agree with its three tested copies.
            Label1.Text = "Les souvenirs t’ont rappelé qui tu étais vraiment. Fort de cette nouvelle confiance, 
tu poursuis ton chemin jusqu’à une clairière où une étrange pièce d’or scintille sous les premiers rayons du soleil.
Tu comprends que le véritable trésor ne se révèle qu’à ceux qui savent tirer des leçons de leur passé. Trois nouvelles voies s’offrent à toi. 
Chacune pourrait te rapprocher du trésor… ou t’en éloigner à jamais."
            RadioButton1.Text = "Le sentier s’ouvre sur un vaste horizon où tout semble enfin à sa place. Les épreuves du passé paraissent former un seul et même chemin. Oseras-tu poursuivre cette route vers l’accomplissement, au risque de découvrir une vérité qui changera ton destin?"
            RadioButton2.Text = "Une femme veille paisiblement sur un ancien médaillon gravé d’un symbole familier. Elle t’invite à avancer avec patience et sagesse, rappelant que les plus grands trésors appartiennent à ceux qui savent persévérer sans jamais perdre de vue leur objectif."
            RadioButton3.Text = "Au bout du chemin apparaît un foyer chaleureux où règnent la paix et l’abondance. Une douce voix t’invite à déposer ta quête pour profiter de ce bonheur. Accepteras-tu cette vie paisible… ou poursuivras-tu ta recherche du véritable trésor?"
        ElseIf RadioButton2.Checked = True And Label1.Text = "Après avoir brisé les chaînes de tes propres illusions, la forêt s’ouvre enfin devant toi. Au détour d’un sentier baigné d’une lumière douce, 
deux présences mystérieuses t’attendent. L’une semble te promettre la sécurité et le confort, l’autre t’invite à suivre une voie inconnue où le trésor 
pourrait enfin se révéler. La carte des Amoureux n’est pas seulement celle de l’amour : elle est celle du choix. Désormais, ce n’est ni la force ni 
la chance qui guideront ton destin, mais la sincérité de ton cœur. Quelle voie l’hermine choisira-t-elle pour poursuivre sa quête du 
trésor de la Roue de Fortune?" Then
            ' Second choice leads to the Magicien scene.
            PictureBox4.Image = My.Resources._011
            PictureBox1.Image = My.Resources._212
            PictureBox2.Image = My.Resources._013
            PictureBox3.Image = My.Resources._411
            ' The Magicien passage runs "toi.D’un" together with no space. The three copies in the
            ' victory chain must keep that exact spelling.
            Label1.Text = "Après avoir choisi la voie du Neuf de Denier, tu comprends que la patience et les efforts t’ont permis d’acquérir bien plus que des richesses. 
Ils t’ont donné les connaissances nécessaires pour poursuivre ta quête. Au cœur d’une ancienne clairière, 
un mystérieux Magicien t’attend devant une table couverte d’objets énigmatiques. Son regard semble lire en toi.D’un geste, 
il fait apparaître trois nouveaux chemins. Un seul te rapprochera du trésor du Dix de Denier."
            RadioButton1.Text = "Une rivière scintillante apparaît devant toi. Le Chevalier de Coupe t’invite à le suivre vers une aventure guidée par l’espoir et l’intuition. Il affirme que certains trésors ne se dévoilent qu’à ceux qui osent écouter leur cœur."
            RadioButton2.Text = "Le temps semble s’arrêter. Suspendu entre ciel et terre, le Pendu t’enseigne que certaines réponses n’apparaissent qu’à ceux qui acceptent de voir le monde autrement. Renoncer à la précipitation pourrait être la clé qui mène au trésor."
            RadioButton3.Text = "Le Valet d’Épée observe l’horizon avec attention. Il te propose un chemin où la vigilance, la réflexion et la curiosité seront mises à l’épreuve. Chaque indice découvert pourrait te rapprocher un peu plus du trésor… ou te conduire dans une impasse."
        ElseIf RadioButton3.Checked = True And Label1.Text = "Après avoir brisé les chaînes de tes propres illusions, la forêt s’ouvre enfin devant toi. Au détour d’un sentier baigné d’une lumière douce, 
deux présences mystérieuses t’attendent. L’une semble te promettre la sécurité et le confort, l’autre t’invite à suivre une voie inconnue où le trésor 
pourrait enfin se révéler. La carte des Amoureux n’est pas seulement celle de l’amour : elle est celle du choix. Désormais, ce n’est ni la force ni 
la chance qui guideront ton destin, mais la sincérité de ton cœur. Quelle voie l’hermine choisira-t-elle pour poursuivre sa quête du 
trésor de la Roue de Fortune?" Then
            ' Third choice leads to the Fou scene.
            PictureBox4.Image = My.Resources._022
            PictureBox1.Image = My.Resources._113
            PictureBox2.Image = My.Resources._23
            PictureBox3.Image = My.Resources._114
            ' The Fou passage ends its third line with "différente, ", comma then space, before
            ' the line break. Its tested copies must end the same way.
            Label1.Text = "Après avoir suivi la voie du Cinq d’Épée, tu découvres que la victoire obtenue n’était qu’une illusion. Le trésor reste hors de portée,
et le doute s’installe. C’est alors qu’un étrange voyageur apparaît devant toi. Le Fou sourit comme s’il connaissait déjà ton destin.
D’un geste, il fait apparaître trois nouvelles épreuves. Chacune t’offrira une leçon différente, 
mais une seule te rapprochera réellement du trésor du Dix de Denier."
            RadioButton1.Text = "La Reine de Bâton te fixe avec une assurance inébranlable. Son regard semble voir le potentiel qui sommeille en toi. Elle t’encourage à croire en tes capacités, car seuls ceux qui avancent avec confiance découvrent les secrets les mieux gardés. Peut-être détient-elle la sagesse qui te rapprochera du dix de dernier."
            RadioButton2.Text = "Trois personnages célèbrent autour d’une coupe scintillante. Ils t’offrent de partager leurs connaissances et te rappellent que la joie, l’entraide et les rencontres peuvent parfois ouvrir les portes que la force ne peut franchir."
            RadioButton3.Text = "Assis sur son trône, le Roi de Bâton observe chacun de tes gestes. Il veut savoir si tu possèdes la détermination et le sang-froid nécessaires pour poursuivre une quête aussi précieuse que celle du trésor."
        End If

        ' Tower scene, written by the opening block below when its third choice is taken. Only
        ' choices 1 and 2 are handled here. Choice 3 is handled further down by the test on
        ' RadioButton3.Text. That test stays false for choices 1 and 2 only because this block,
        ' which runs earlier in the same click, has already replaced RadioButton3.Text.
        If RadioButton1.Checked = True And Label1.Text = "Après un long voyage, tu atteins une ancienne tour de pierre. Sur le seuil t’attend un jeune messager
tenant un bâton gravé de symboles anciens. Son regard est rempli de curiosité et de détermination. 
Il te remet un parchemin scellé, mais avant que tu ne puisses l’ouvrir, il disparaît dans un éclair de lumière. 
Devant toi, trois portes s’ouvrent. Chacune représente une leçon différente. Ton prochain choix décidera de la suite de ton destin." Then
            ' First choice leads to the Roi de Coupe scene.
            PictureBox4.Image = My.Resources._214
            ' The tower is reached with RadioButton3 checked, from the opening's third choice.
            ' Pressing again without choosing runs neither arm here, and the exhaustion test
            ' further down then ends the game on click 3.
            PictureBox1.Image = My.Resources._018
            PictureBox2.Image = My.Resources._44
            PictureBox3.Image = My.Resources._25
            ' The Roi de Coupe passage ends two of its lines with a space, after "nouveaux" and
            ' after "cœur". It is compared by all three arms of the Roi de Coupe block, so all
            ' four copies must agree.
            Label1.Text = "Après avoir franchi les portes sacrées du Hiérophante, tu gravis les marches d’un ancien sanctuaire. 
Là t’attend un roi assis sur un trône entouré d’eaux calmes. Son regard est paisible, mais semble lire au plus profond de ton âme.
Sans prononcer un mot, il te tend une coupe d’argent. Dès que tu l’acceptes, une chaleur réconfortante t’envahit et trois nouveaux 
chemins apparaissent devant toi. Le Roi de Coupe te met à l’épreuve : seule la voie qui correspond à ton véritable cœur 
te rapprochera du trésor de la Roue de Fortune."
            RadioButton1.Text = "Une douce lumière apparaît à l’horizon. Au sommet d’une colline repose l’Étoile, symbole d’espoir, de destinée et d’accomplissement. Tu comprends que chaque épreuve t’a conduit jusqu’ici. Le véritable trésor n’était pas seulement la récompense… mais le chemin qui t’a permis de l’atteindre."
            RadioButton2.Text = "Une salle silencieuse éclairée par une faible lumière t’invite à déposer tes armes. Ici règnent le repos, la réflexion et la guérison. Prendre cette voie te permettra de retrouver tes forces, mais ton voyage vers le trésor sera retardé. Chaque instant de repos est un pas de moins vers ton objectif."
            RadioButton3.Text = "Au bord d’une rivière, une silhouette agenouillée pleure devant des coupes renversées. Cette route est celle des regrets et des occasions perdues. En choisissant ce chemin, tu risques de t’attarder sur tes échecs et d’oublier le trésor qui t’attend encore. Seuls ceux qui savent relever la tête pourront retrouver leur destinée."
        ElseIf RadioButton2.Checked = True And Label1.Text = "Après un long voyage, tu atteins une ancienne tour de pierre. Sur le seuil t’attend un jeune messager
tenant un bâton gravé de symboles anciens. Son regard est rempli de curiosité et de détermination. 
Il te remet un parchemin scellé, mais avant que tu ne puisses l’ouvrir, il disparaît dans un éclair de lumière. 
Devant toi, trois portes s’ouvrent. Chacune représente une leçon différente. Ton prochain choix décidera de la suite de ton destin." Then
            ' Second choice leads to the Neuf d'Épée scene.
            PictureBox4.Image = My.Resources._010
            ' The tower's second choice sends the player to the Neuf d'Épée scene on click 3.
            PictureBox1.Image = My.Resources._22
            PictureBox2.Image = My.Resources._020
            PictureBox3.Image = My.Resources._47
            ' This passage uses the single ellipsis character in "toi… mais" and is compared by
            ' the three Neuf d'Épée arms.
            Label1.Text = "Après une nuit tourmentée, les sombres visions du Neuf d’Épée finissent par s’effacer. 
Une immense trompette résonne dans le ciel et fait vibrer toute la vallée. Tu comprends que tes peurs n’étaient qu’une épreuve.
Trois chemins apparaissent devant toi… mais un seul te rapprochera de ton destin."
            RadioButton1.Text = "Tu tends la main à un mystérieux compagnon qui accepte de marcher à tes côtés. Ensemble, vous affronterez les épreuves avec confiance. Les plus grandes richesses se découvrent parfois grâce à une alliance sincère."
            RadioButton2.Text = "Tu suis un sentier bordé de fleurs où la nature semble vouloir te guider. Chaque pas révèle un nouvel indice, comme si le monde lui-même souhaitait t’aider à retrouver le trésor."
            RadioButton3.Text = "Tu t’installes à l’écart et observes la vallée en silence. Chaque détail que tu recueilles patiemment pourrait devenir la clé qui te mènera jusqu’au trésor."
        End If

        ' River scene, written by the opening block below when its first choice is taken. Only
        ' choices 2 and 3 are handled here. Choice 1 is handled in the next block by a test on
        ' RadioButton1.Text. Because this block runs first and rewrites RadioButton1.Text,
        ' choosing 2 or 3 here never reaches that test.
        If RadioButton2.Checked = True And Label1.Text = "Après avoir renoncé au chemin de la gloire, tu poursuis ta route jusqu’à une rivière silencieuse. 
Une vieille barque t’attend, sans passeur. À peine monté à bord, le courant t’emporte dans un épais brouillard. Derrière toi, 
le passé disparaît peu à peu. Devant, trois destinations émergent lentement des brumes. Chacune promet un avenir différent… 
mais une seule te rapprochera de ton véritable destin." Then
            ' Second choice leads to the Amoureux scene.
            PictureBox4.Image = My.Resources._017
            ' The river scene is reached with RadioButton1 checked, from the opening's first
            ' choice. Pressing again without choosing runs neither arm here, and the arrow defeat
            ' below then ends the game on click 3.
            PictureBox1.Image = My.Resources._26
            PictureBox2.Image = My.Resources._39
            PictureBox3.Image = My.Resources._45
            ' The Amoureux passage is five lines long and ends with "Roue de Fortune?" with no
            ' space before the mark. The three Amoureux arms compare against exactly this text.
            Label1.Text = "Après avoir brisé les chaînes de tes propres illusions, la forêt s’ouvre enfin devant toi. Au détour d’un sentier baigné d’une lumière douce, 
deux présences mystérieuses t’attendent. L’une semble te promettre la sécurité et le confort, l’autre t’invite à suivre une voie inconnue où le trésor 
pourrait enfin se révéler. La carte des Amoureux n’est pas seulement celle de l’amour : elle est celle du choix. Désormais, ce n’est ni la force ni 
la chance qui guideront ton destin, mais la sincérité de ton cœur. Quelle voie l’hermine choisira-t-elle pour poursuivre sa quête du 
trésor de la Roue de Fortune?"
            RadioButton1.Text = "Les deux silhouettes s’effacent, révélant un jardin paisible baigné de lumière. Des souvenirs oubliés refont surface, comme si le passé voulait te montrer le chemin. Le trésor que tu cherches s’y cache peut-être. Oseras-tu écouter ton cœur et suivre cette voie?"
            RadioButton2.Text = "Ton regard se tourne vers un magnifique jardin où une femme contemple paisiblement les fruits de son travail. Les Amoureux t’ont appris que les plus grandes décisions exigent de croire en soi. Choisiras-tu de bâtir ton avenir avec sagesse, convaincu que le véritable trésor appartient à ceux qui avancent avec confiance et discipline ?"
            RadioButton3.Text = "Au loin, le calme disparaît. Des épées scintillent sous un ciel assombri tandis qu’une silhouette triomphante ramasse les armes abandonnées par les vaincus. Une voix te murmure qu’il existe un raccourci vers le trésor… mais qu’il faudra accepter d’écraser les autres pour l’obtenir. Les Amoureux t’ont placé devant un choix décisif : écouter ton cœur ou céder à ton ambition. Jusqu’où es-tu prêt à aller pour atteindre ton but?"
        ElseIf RadioButton3.Checked = True And Label1.Text = "Après avoir renoncé au chemin de la gloire, tu poursuis ta route jusqu’à une rivière silencieuse. 
Une vieille barque t’attend, sans passeur. À peine monté à bord, le courant t’emporte dans un épais brouillard. Derrière toi, 
le passé disparaît peu à peu. Devant, trois destinations émergent lentement des brumes. Chacune promet un avenir différent… 
mais une seule te rapprochera de ton véritable destin." Then
            ' Third choice leads to the "savoir-faire" scene.
            PictureBox4.Image = My.Resources._6
            ' The river's third choice sends the player to the savoir-faire scene on click 3.
            PictureBox1.Image = My.Resources._213
            PictureBox2.Image = My.Resources._17
            PictureBox3.Image = My.Resources._34
            ' This passage writes "Lequel choisiras-tu ?" with a space before the mark and ends
            ' its first three lines with a space. The savoir-faire block above tests it with all
            ' of these.
            Label1.Text = "Après avoir perfectionné ton savoir-faire, tu poursuis ta quête avec confiance. Au détour d’un sentier, 
une mystérieuse gardienne verse une eau scintillante d’une coupe à l’autre. Tu comprends que le véritable trésor ne récompense 
pas seulement le travail, mais aussi l’équilibre. 
Trois chemins s’ouvrent devant toi. Lequel choisiras-tu ?"
            RadioButton1.Text = "Une reine t’accueille au bord d’un lac paisible. Son regard est empreint de douceur et de compréhension. Elle t’invite à déposer tes outils pour écouter ce que ton intuition cherche à te révéler. Après avoir perfectionné tes talents, sauras-tu comprendre que certaines réponses ne s’obtiennent ni par le travail ni par la force, mais par l’écoute de ton cœur?"
            ' The line break inside this choice text is part of the string and shows inside the
            ' radio button.
            RadioButton2.Text = "Plus loin, un gardien défend courageusement une ancienne passerelle menant vers les montagnes. 
Chaque victoire attire de nouveaux défis. Le savoir que tu as acquis sera maintenant mis à l’épreuve. Auras-tu la force de défendre ce que tu as appris et de poursuivre ton chemin malgré les obstacles qui chercheront à te faire abandonner ?"
            RadioButton3.Text = "Au fond d’un ancien atelier, un artisan poursuit inlassablement son œuvre. Chaque pièce qu’il façonne est plus parfaite que la précédente. Une voix t’invite à continuer ton apprentissage, car même le plus grand des maîtres peut encore progresser. Choisiras-tu de consacrer davantage de temps à perfectionner tes talents avant de reprendre la route vers le trésor?"
        End If

        ' The opening scene is recognised by the first choice's text, not by Label1. The opening
        ' passage is never compared. This RadioButton1 text, however, must stay equal to the copy
        ' in the opening block and to every reset branch that restores it. Choice 1 leads to the
        ' river scene.
        If RadioButton1.Checked = True And RadioButton1.Text = "Un chemin droit et dégagé s'avance devant toi, bordé de pierres blanches et de statues figées. L'air y est frais et immobile. Tu sens que cette voie demande de la discipline, de la clarté et des décisions implacables. Elle mène à la vérité... mais à quel prix?" Then
            ' Every route through the river starts here on click 2. Its later scenes are the
            ' Amoureux and savoir-faire scenes, or the arrow defeat.
            PictureBox4.Image = My.Resources._46
            PictureBox1.Image = My.Resources._18
            PictureBox2.Image = My.Resources._48
            PictureBox3.Image = My.Resources._38
            ' The river passage is compared only by the two arms of the river block above. The
            ' arrow defeat reads RadioButton1.Text instead, so the two must be kept in step
            ' separately.
            Label1.Text = "Après avoir renoncé au chemin de la gloire, tu poursuis ta route jusqu’à une rivière silencieuse. 
Une vieille barque t’attend, sans passeur. À peine monté à bord, le courant t’emporte dans un épais brouillard. Derrière toi, 
le passé disparaît peu à peu. Devant, trois destinations émergent lentement des brumes. Chacune promet un avenir différent… 
mais une seule te rapprochera de ton véritable destin."
            ' This text marks the river scene for the defeat test in the next ElseIf. Being in the
            ' same chain, that test is skipped during this click and only runs on the next one.
            RadioButton1.Text = "Le brouillard se déchire soudain. Au loin, huit bâtons traversent le ciel comme des flèches. Tu sens que le temps presse. Ce chemin est celui de l’action, des décisions rapides et des événements qui s’enchaînent sans répit. Oseras-tu suivre cette course contre le destin?"
            ' The line breaks inside this choice text belong to the string and show as such in the
            ' radio button.
            RadioButton2.Text = "La barque accoste près d’une forêt silencieuse. Des épées 
entourent une silhouette immobile. Rien ne semble réellement la 
retenir, sinon sa propre peur. Cette voie mettra ton esprit à 
l’épreuve. Sauras-tu voir au-delà de tes illusions 
et retrouver ta liberté?"
            RadioButton3.Text = "Plus loin, un artisan travaille sans relâche sous la lumière d’une lanterne.
Chaque geste est précis, chaque erreur devient une leçon. Ce chemin 
récompense la patience, la discipline et la persévérance. 
Acceptes-tu de bâtir ton avenir une étape à la fois ?"
        ElseIf RadioButton1.Text = "Le brouillard se déchire soudain. Au loin, huit bâtons traversent le ciel comme des flèches. Tu sens que le temps presse. Ce chemin est celui de l’action, des décisions rapides et des événements qui s’enchaînent sans répit. Oseras-tu suivre cette course contre le destin?" Then
            ' This defeat is tested on RadioButton1.Text alone, not on which radio button is
            ' checked. Choices 2 and 3 on the river scene are taken by the river block above,
            ' which rewrites RadioButton1.Text first, so picking either of them never reaches
            ' here.
            PictureBox4.Image = My.Resources._4
            PictureBox1.Image = My.Resources.Verso
            PictureBox2.Image = My.Resources.Verso
            PictureBox3.Image = My.Resources.Verso
            ' The next click finds this exact passage in Label1 and restarts the game through the
            ' arm below, so its copy there must match. That includes the single ellipsis
            ' characters in "ici…" and "trésor…".
            Label1.Text = "À peine t’engages-tu sur ce sentier que le vent se met à hurler. Les huit bâtons traversent le ciel comme des traits de destin, 
et tu te précipites sans écouter les avertissements de la forêt. Chaque pas t’éloigne un peu plus de la prudence. 
Soudain, une flèche surgit de l’ombre et transperce ton cœur. L’hermine s’effondre dans l’herbe, son souffle s’éteint 
tandis que le monde devient silencieux. La quête du trésor de la Roue de Fortune s’achève ici… car tous les chemins ne mènent pas à la victoire.
Ton aventure prend fin. Peut-être qu’un autre choix t’aurait conduit jusqu’au trésor…"
            ' Every defeat clears the three choices and disables them, so the selection cannot
            ' change until the restart. The button becomes "Rejouer", but that text is never
            ' tested: the restart is recognised by the defeat passage in Label1 on the next click.
            RadioButton1.Text = ""
            ' Emptying RadioButton1.Text also removes the river marker, so this defeat arm cannot
            ' fire again on the next click. The restart arm takes over because Label1 now holds
            ' the defeat passage.
            RadioButton2.Text = ""
            RadioButton3.Text = ""
            Button1.Text = "Rejouer"
            ' A disabled radio button keeps its Checked state, so the choice that led here stays
            ' checked through the restart.
            RadioButton1.Enabled = False
            RadioButton2.Enabled = False
            RadioButton3.Enabled = False
        ElseIf Label1.Text = "À peine t’engages-tu sur ce sentier que le vent se met à hurler. Les huit bâtons traversent le ciel comme des traits de destin, 
et tu te précipites sans écouter les avertissements de la forêt. Chaque pas t’éloigne un peu plus de la prudence. 
Soudain, une flèche surgit de l’ombre et transperce ton cœur. L’hermine s’effondre dans l’herbe, son souffle s’éteint 
tandis que le monde devient silencieux. La quête du trésor de la Roue de Fortune s’achève ici… car tous les chemins ne mènent pas à la victoire.
Ton aventure prend fin. Peut-être qu’un autre choix t’aurait conduit jusqu’au trésor…" Then
            ' Restart after the arrow defeat. It must lay out the opening scene exactly as the
            ' opening block at the end does, above all RadioButton1.Text, which is the marker the
            ' next choice is tested on. The choices are re-enabled because the defeat disabled
            ' them. The next block tests that marker together with RadioButton2 or RadioButton3
            ' being checked, in this same click. It does not fire because RadioButton1 was the
            ' checked choice on the way into this defeat.
            PictureBox4.Image = My.Resources._016
            ' RadioButton1 stays checked through this restart. Pressing the button again at once
            ' therefore leads to the river scene, not straight into another defeat.
            PictureBox1.Image = My.Resources._414
            PictureBox2.Image = My.Resources._112
            PictureBox3.Image = My.Resources._5
            Label1.Text = "Un vieillard mystérieux avance sur un sentier étroit et désert. Il porte une lanterne symbolisant son esprit et la somme de ses connaissances, 
ainsi qu’un bâton à l’image de sa forte volonté. La ceinture rouge évoque la passion qui le pousse à poursuivre sa quête. 
Au terme de son voyage l’attend un trésor légendaire, gardé par les mystères de la Roue de Fortune. Pour espérer le découvrir, 
il devra faire les bons choix et surmonter les épreuves qui jalonneront son chemin. Devant lui, le sentier se divise en trois directions. 
Il est maintenant temps de choisir votre chemin."
            RadioButton1.Text = "Un chemin droit et dégagé s'avance devant toi, bordé de pierres blanches et de statues figées. L'air y est frais et immobile. Tu sens que cette voie demande de la discipline, de la clarté et des décisions implacables. Elle mène à la vérité... mais à quel prix?"
            RadioButton2.Text = "Un chemin sinueux et ardent grimpe la colline, entouré de feuillages rougeoyants. Tu sens la chaleur, l'excitation et l'appel de l'aventure. Cette voie est celle du mouvement, de la passion et des défis.Elle promet la gloire...mais aussi l'incertitude."
            RadioButton3.Text = "Un sentier discret s'ouvre entre les arbres, plongé dans une 
ombre douce et argentée. On y entend à peine le chant de l'eau 
et le souffle du vent.Cette voie invite à l'écoute intérieure, à l'intuition
et aux secrets cachés.Elle ne montre pas le chemin...
elle t'apprend à le ressentir."
            ' "Faites votre choix" is never compared, unlike "Fermer le jeu", so this text affects
            ' only the display.
            Button1.Text = "Faites votre choix"
            RadioButton1.Enabled = True
            RadioButton2.Enabled = True
            RadioButton3.Enabled = True
        End If

        ' Second choice on the opening scene leads to the ravine defeat. It cannot fire during the
        ' same click as the opening's first choice, because the block above has already replaced
        ' RadioButton1.Text by then.
        If RadioButton2.Checked = True And RadioButton1.Text = "Un chemin droit et dégagé s'avance devant toi, bordé de pierres blanches et de statues figées. L'air y est frais et immobile. Tu sens que cette voie demande de la discipline, de la clarté et des décisions implacables. Elle mène à la vérité... mais à quel prix?" Then
            ' The ravine defeat is reached on click 2, when the opening's second choice is taken.
            PictureBox4.Image = My.Resources._4
            PictureBox1.Image = My.Resources.Verso
            PictureBox2.Image = My.Resources.Verso
            PictureBox3.Image = My.Resources.Verso
            ' The ravine passage opens with a straight apostrophe in "L'hermite" and uses ’ on
            ' later lines. The restart arm compares against it, so both kinds must stay exactly as
            ' written.
            Label1.Text = "L'hermite avançait, plus le sentier devenait escarpé. Soudain, le sol se déroba sous ses pieds. 
Il tenta de s’agripper à la roche, mais ses forces l’abandonnèrent. 
Dans un dernier souffle, il comprit que son plus grand ennemi n’était pas le danger, mais sa propre témérité. 
Son corps disparut au fond du ravin, et le sentier retrouva son silence."
            ' Emptying RadioButton1.Text removes the opening marker, so neither opening arm of
            ' this chain can fire on the next click. Only the restart arm, which reads Label1,
            ' can.
            RadioButton1.Text = ""
            RadioButton2.Text = ""
            RadioButton3.Text = ""
            Button1.Text = "Rejouer"
            RadioButton1.Enabled = False
            RadioButton2.Enabled = False
            RadioButton3.Enabled = False
        ElseIf Label1.Text = "L'hermite avançait, plus le sentier devenait escarpé. Soudain, le sol se déroba sous ses pieds. 
Il tenta de s’agripper à la roche, mais ses forces l’abandonnèrent. 
Dans un dernier souffle, il comprit que son plus grand ennemi n’était pas le danger, mais sa propre témérité. 
Son corps disparut au fond du ravin, et le sentier retrouva son silence." Then
            ' Restart after the ravine defeat, kept in an ElseIf so it cannot run during the click
            ' that shows the defeat. It must match the opening layout in the same way as the other
            ' restarts.
            PictureBox4.Image = My.Resources._016
            ' RadioButton2 is still checked after this restart. Pressing the button again without
            ' choosing therefore takes the ravine defeat once more on the following click.
            PictureBox1.Image = My.Resources._414
            PictureBox2.Image = My.Resources._112
            PictureBox3.Image = My.Resources._5
            Label1.Text = "Un vieillard mystérieux avance sur un sentier étroit et désert. Il porte une lanterne symbolisant son esprit et la somme de ses connaissances, 
ainsi qu’un bâton à l’image de sa forte volonté. La ceinture rouge évoque la passion qui le pousse à poursuivre sa quête. 
Au terme de son voyage l’attend un trésor légendaire, gardé par les mystères de la Roue de Fortune. Pour espérer le découvrir, 
il devra faire les bons choix et surmonter les épreuves qui jalonneront son chemin. Devant lui, le sentier se divise en trois directions. 
Il est maintenant temps de choisir votre chemin."
            RadioButton1.Text = "Un chemin droit et dégagé s'avance devant toi, bordé de pierres blanches et de statues figées. L'air y est frais et immobile. Tu sens que cette voie demande de la discipline, de la clarté et des décisions implacables. Elle mène à la vérité... mais à quel prix?"
            RadioButton2.Text = "Un chemin sinueux et ardent grimpe la colline, entouré de feuillages rougeoyants. Tu sens la chaleur, l'excitation et l'appel de l'aventure. Cette voie est celle du mouvement, de la passion et des défis.Elle promet la gloire...mais aussi l'incertitude."
            RadioButton3.Text = "Un sentier discret s'ouvre entre les arbres, plongé dans une 
ombre douce et argentée. On y entend à peine le chant de l'eau 
et le souffle du vent.Cette voie invite à l'écoute intérieure, à l'intuition
et aux secrets cachés.Elle ne montre pas le chemin...
elle t'apprend à le ressentir."
            Button1.Text = "Faites votre choix"
            RadioButton1.Enabled = True
            RadioButton2.Enabled = True
            RadioButton3.Enabled = True
        ElseIf RadioButton3.Checked = True And RadioButton1.Text = "Un chemin droit et dégagé s'avance devant toi, bordé de pierres blanches et de statues figées. L'air y est frais et immobile. Tu sens que cette voie demande de la discipline, de la clarté et des décisions implacables. Elle mène à la vérité... mais à quel prix?" Then
            ' Third choice on the opening scene leads to the tower scene.
            PictureBox4.Image = My.Resources._111
            ' The opening's third choice sends the player to the tower on click 2.
            PictureBox1.Image = My.Resources._019
            PictureBox2.Image = My.Resources._49
            PictureBox3.Image = My.Resources._110
            ' The tower passage is compared by the two arms of the tower block. Its line break
            ' after "messager" has no trailing space, while the one after "détermination." has
            ' one.
            Label1.Text = "Après un long voyage, tu atteins une ancienne tour de pierre. Sur le seuil t’attend un jeune messager
tenant un bâton gravé de symboles anciens. Son regard est rempli de curiosité et de détermination. 
Il te remet un parchemin scellé, mais avant que tu ne puisses l’ouvrir, il disparaît dans un éclair de lumière. 
Devant toi, trois portes s’ouvrent. Chacune représente une leçon différente. Ton prochain choix décidera de la suite de ton destin."
            ' Only the third choice's text below is tested later, to catch the exhaustion defeat.
            ' These choice texts are otherwise free to edit, but that one must stay equal to its
            ' tested copy.
            RadioButton1.Text = "Une immense porte de pierre blanche, ornée de colonnes et de symboles sacrés, se dresse devant toi. En l’ouvrant, tu pénètres dans un temple où résonnent les enseignements des anciens. Cette voie est celle de la sagesse, des traditions et de la connaissance. Seuls ceux qui acceptent d’apprendre pourront découvrir les vérités qui s’y cachent."
            ' This choice text is shown with its own line breaks. Like the first choice, it is
            ' never compared.
            RadioButton2.Text = "Une porte de bois noir, fissurée et entourée d’épines, 
semble respirer dans l’obscurité. Derrière elle t’attendent 
des couloirs hantés par les regrets, les cauchemars 
et les peurs enfouies.Cette voie mettra ton esprit à rude épreuve. 
Si tu parviens à vaincre tes angoisses,
tu en ressortiras plus fort."
            ' The marker text has a space after "s’ouvre" before its line break. The copy in the
            ' exhaustion test must match that character for character, or the tower's third choice
            ' would do nothing.
            RadioButton3.Text = "Une lourde porte de chêne, renforcée par de solides ferrures, s’ouvre 
avec difficulté. Au-delà s’étend un chemin où chaque pas exige davantage d’efforts que le précédent. Cette route est celle de la persévérance, du courage et des responsabilités. Le fardeau sera immense, mais ceux qui refusent d’abandonner pourront atteindre une récompense à la hauteur de leurs sacrifices."
        ElseIf RadioButton3.Text = "Une lourde porte de chêne, renforcée par de solides ferrures, s’ouvre 
avec difficulté. Au-delà s’étend un chemin où chaque pas exige davantage d’efforts que le précédent. Cette route est celle de la persévérance, du courage et des responsabilités. Le fardeau sera immense, mais ceux qui refusent d’abandonner pourront atteindre une récompense à la hauteur de leurs sacrifices." Then
            ' The exhaustion defeat is tested on RadioButton3.Text alone. Tower choices 1 and 2
            ' are taken by the tower block above, which rewrites RadioButton3.Text first, so only
            ' the tower scene's third choice arrives here.
            PictureBox4.Image = My.Resources._4
            PictureBox1.Image = My.Resources.Verso
            PictureBox2.Image = My.Resources.Verso
            PictureBox3.Image = My.Resources.Verso
            ' The restart arm below compares Label1 against this exact two-line passage.
            Label1.Text = "Déterminé à poursuivre malgré l’épuisement, tu avances jusqu’à ce que tes forces te quittent. 
Tu tombes au sol sans jamais atteindre le trésor. Ta quête s’achève ici. Même le plus grand courage a ses limites."
            ' Emptying RadioButton3.Text removes the exhaustion marker, so the defeat cannot fire
            ' again. The next click restarts the game through the arm below instead.
            RadioButton1.Text = ""
            RadioButton2.Text = ""
            RadioButton3.Text = ""
            Button1.Text = "Rejouer"
            RadioButton1.Enabled = False
            RadioButton2.Enabled = False
            RadioButton3.Enabled = False
        ElseIf Label1.Text = "Déterminé à poursuivre malgré l’épuisement, tu avances jusqu’à ce que tes forces te quittent. 
Tu tombes au sol sans jamais atteindre le trésor. Ta quête s’achève ici. Même le plus grand courage a ses limites." Then
            ' Restart after the exhaustion defeat. It must match the opening layout in the same
            ' way as the other restarts.
            PictureBox4.Image = My.Resources._016
            ' RadioButton3 is still checked after this restart. Pressing again without choosing
            ' leads to the tower scene on the next click.
            PictureBox1.Image = My.Resources._414
            PictureBox2.Image = My.Resources._112
            PictureBox3.Image = My.Resources._5
            Label1.Text = "Un vieillard mystérieux avance sur un sentier étroit et désert. Il porte une lanterne symbolisant son esprit et la somme de ses connaissances, 
ainsi qu’un bâton à l’image de sa forte volonté. La ceinture rouge évoque la passion qui le pousse à poursuivre sa quête. 
Au terme de son voyage l’attend un trésor légendaire, gardé par les mystères de la Roue de Fortune. Pour espérer le découvrir, 
il devra faire les bons choix et surmonter les épreuves qui jalonneront son chemin. Devant lui, le sentier se divise en trois directions. 
Il est maintenant temps de choisir votre chemin."
            RadioButton1.Text = "Un chemin droit et dégagé s'avance devant toi, bordé de pierres blanches et de statues figées. L'air y est frais et immobile. Tu sens que cette voie demande de la discipline, de la clarté et des décisions implacables. Elle mène à la vérité... mais à quel prix?"
            RadioButton2.Text = "Un chemin sinueux et ardent grimpe la colline, entouré de feuillages rougeoyants. Tu sens la chaleur, l'excitation et l'appel de l'aventure. Cette voie est celle du mouvement, de la passion et des défis.Elle promet la gloire...mais aussi l'incertitude."
            RadioButton3.Text = "Un sentier discret s'ouvre entre les arbres, plongé dans une 
ombre douce et argentée. On y entend à peine le chant de l'eau 
et le souffle du vent.Cette voie invite à l'écoute intérieure, à l'intuition
et aux secrets cachés.Elle ne montre pas le chemin...
elle t'apprend à le ressentir."
            Button1.Text = "Faites votre choix"
            RadioButton1.Enabled = True
            RadioButton2.Enabled = True
            RadioButton3.Enabled = True
        End If

        ' Label1 has no text until the first click on "Démarrer la partie", so this lays out the
        ' opening scene. It is the last block, so none of the opening-scene tests above can run
        ' during the same click. The radio buttons are not re-enabled here: nothing has disabled
        ' them before the first scene. The three restart branches copy this layout and must be
        ' kept in step with it.
        If Label1.Text = "" Then
            ' Every Label1 assignment in this method writes non-empty text, so once this block has
            ' run it cannot run again. Later rounds are laid out by the three restarts.
            PictureBox4.Image = My.Resources._016
            PictureBox1.Image = My.Resources._414
            PictureBox2.Image = My.Resources._112
            PictureBox3.Image = My.Resources._5
            Label1.Text = "Un vieillard mystérieux avance sur un sentier étroit et désert. Il porte une lanterne symbolisant son esprit et la somme de ses connaissances, 
ainsi qu’un bâton à l’image de sa forte volonté. La ceinture rouge évoque la passion qui le pousse à poursuivre sa quête. 
Au terme de son voyage l’attend un trésor légendaire, gardé par les mystères de la Roue de Fortune. Pour espérer le découvrir, 
il devra faire les bons choix et surmonter les épreuves qui jalonneront son chemin. Devant lui, le sentier se divise en trois directions. 
Il est maintenant temps de choisir votre chemin."
            RadioButton1.Text = "Un chemin droit et dégagé s'avance devant toi, bordé de pierres blanches et de statues figées. L'air y est frais et immobile. Tu sens que cette voie demande de la discipline, de la clarté et des décisions implacables. Elle mène à la vérité... mais à quel prix?"
            RadioButton2.Text = "Un chemin sinueux et ardent grimpe la colline, entouré de feuillages rougeoyants. Tu sens la chaleur, l'excitation et l'appel de l'aventure. Cette voie est celle du mouvement, de la passion et des défis.Elle promet la gloire...mais aussi l'incertitude."
            RadioButton3.Text = "Un sentier discret s'ouvre entre les arbres, plongé dans une 
ombre douce et argentée. On y entend à peine le chant de l'eau 
et le souffle du vent.Cette voie invite à l'écoute intérieure, à l'intuition
et aux secrets cachés.Elle ne montre pas le chemin...
elle t'apprend à le ressentir."
            Button1.Text = "Faites votre choix"
        ElseIf RadioButton1.Checked = True And Label1.Text = "" Then
            PictureBox4.Image = My.Resources._016
            PictureBox1.Image = My.Resources._414
            PictureBox2.Image = My.Resources._112
            PictureBox3.Image = My.Resources._5
            Label1.Text = "Un vieillard mystérieux avance sur un sentier étroit et désert. Il porte une lanterne symbolisant son esprit et la somme de ses connaissances, 
ainsi qu’un bâton à l’image de sa forte volonté. La ceinture rouge évoque la passion qui le pousse à poursuivre sa quête. 
Au terme de son voyage l’attend un trésor légendaire, gardé par les mystères de la Roue de Fortune. Pour espérer le découvrir, 
il devra faire les bons choix et surmonter les épreuves qui jalonneront son chemin. Devant lui, le sentier se divise en trois directions. 
Il est maintenant temps de choisir votre chemin."
            RadioButton1.Text = "Un chemin droit et dégagé s'avance devant toi, bordé de pierres blanches et de statues figées. L'air y est frais et immobile. Tu sens que cette voie demande de la discipline, de la clarté et des décisions implacables. Elle mène à la vérité... mais à quel prix?"
            RadioButton2.Text = "Un chemin sinueux et ardent grimpe la colline, entouré de feuillages rougeoyants. Tu sens la chaleur, l'excitation et l'appel de l'aventure. Cette voie est celle du mouvement, de la passion et des défis.Elle promet la gloire...mais aussi l'incertitude."
            RadioButton3.Text = "Un sentier discret s'ouvre entre les arbres, plongé dans une 
ombre douce et argentée. On y entend à peine le chant de l'eau 
et le souffle du vent.Cette voie invite à l'écoute intérieure, à l'intuition
et aux secrets cachés.Elle ne montre pas le chemin...
elle t'apprend à le ressentir."
            Button1.Text = "Faites votre choix"
        ElseIf RadioButton2.Checked = True And Label1.Text = "" Then
            PictureBox4.Image = My.Resources._016
            PictureBox1.Image = My.Resources._414
            PictureBox2.Image = My.Resources._112
            PictureBox3.Image = My.Resources._5
            Label1.Text = "Un vieillard mystérieux avance sur un sentier étroit et désert. Il porte une lanterne symbolisant son esprit et la somme de ses connaissances, 
ainsi qu’un bâton à l’image de sa forte volonté. La ceinture rouge évoque la passion qui le pousse à poursuivre sa quête. 
Au terme de son voyage l’attend un trésor légendaire, gardé par les mystères de la Roue de Fortune. Pour espérer le découvrir, 
il devra faire les bons choix et surmonter les épreuves qui jalonneront son chemin. Devant lui, le sentier se divise en trois directions. 
Il est maintenant temps de choisir votre chemin."
            RadioButton1.Text = "Un chemin droit et dégagé s'avance devant toi, bordé de pierres blanches et de statues figées. L'air y est frais et immobile. Tu sens que cette voie demande de la discipline, de la clarté et des décisions implacables. Elle mène à la vérité... mais à quel prix?"
            RadioButton2.Text = "Un chemin sinueux et ardent grimpe la colline, entouré de feuillages rougeoyants. Tu sens la chaleur, l'excitation et l'appel de l'aventure. Cette voie est celle du mouvement, de la passion et des défis.Elle promet la gloire...mais aussi l'incertitude."
            RadioButton3.Text = "Un sentier discret s'ouvre entre les arbres, plongé dans une 
ombre douce et argentée. On y entend à peine le chant de l'eau 
et le souffle du vent.Cette voie invite à l'écoute intérieure, à l'intuition
et aux secrets cachés.Elle ne montre pas le chemin...
elle t'apprend à le ressentir."
            Button1.Text = "Faites votre choix"
        ElseIf RadioButton3.Checked = True And Label1.Text = "" Then
            PictureBox4.Image = My.Resources._016
            PictureBox1.Image = My.Resources._414
            PictureBox2.Image = My.Resources._112
            PictureBox3.Image = My.Resources._5
            Label1.Text = "Un vieillard mystérieux avance sur un sentier étroit et désert. Il porte une lanterne symbolisant son esprit et la somme de ses connaissances, 
ainsi qu’un bâton à l’image de sa forte volonté. La ceinture rouge évoque la passion qui le pousse à poursuivre sa quête. 
Au terme de son voyage l’attend un trésor légendaire, gardé par les mystères de la Roue de Fortune. Pour espérer le découvrir, 
il devra faire les bons choix et surmonter les épreuves qui jalonneront son chemin. Devant lui, le sentier se divise en trois directions. 
Il est maintenant temps de choisir votre chemin."
            RadioButton1.Text = "Un chemin droit et dégagé s'avance devant toi, bordé de pierres blanches et de statues figées. L'air y est frais et immobile. Tu sens que cette voie demande de la discipline, de la clarté et des décisions implacables. Elle mène à la vérité... mais à quel prix?"
            RadioButton2.Text = "Un chemin sinueux et ardent grimpe la colline, entouré de feuillages rougeoyants. Tu sens la chaleur, l'excitation et l'appel de l'aventure. Cette voie est celle du mouvement, de la passion et des défis.Elle promet la gloire...mais aussi l'incertitude."
            RadioButton3.Text = "Un sentier discret s'ouvre entre les arbres, plongé dans une 
ombre douce et argentée. On y entend à peine le chant de l'eau 
et le souffle du vent.Cette voie invite à l'écoute intérieure, à l'intuition
et aux secrets cachés.Elle ne montre pas le chemin...
elle t'apprend à le ressentir."
            Button1.Text = "Faites votre choix"
        End If
    End Sub


    ''' <summary>
    ''' Runs once, before the form is first shown. Every passage Button1_Click later writes into
    ''' Label1 uses the smaller size, since after this only Label1's Text is changed.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Replaces the designer font on Label1 with the same family and style at 8.75 points; a
        ' Font built without a unit measures its size in points. This runs after the designer
        ' settings are applied, so the passage size has to be changed here, not in the designer.
        Label1.Font = New Font(Label1.Font.FontFamily, 8.75, Label1.Font.Style)

    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged

    End Sub

    Private Sub TableLayoutPanel1_Paint(sender As Object, e As PaintEventArgs) Handles TableLayoutPanel1.Paint

    End Sub

End Class
