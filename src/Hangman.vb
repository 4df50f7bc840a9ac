Public Class Hangman
    ''' <summary>
    ''' Slot 0 is unused. Slots 1 to 26 hold A to Z in order, which the Asc - 64 lookup in the click
    ''' handler relies on.
    ''' </summary>
    Dim buttons(26) As PictureBox 'stores letter buttons
    Dim wordbank(66) As String 'Stores word bank
    Dim picture(7) As PictureBox
    ''' <summary>
    ''' Slots 1 to 30 hold one box per character position in the word.
    ''' </summary>
    Dim boxes(30) As PictureBox
    Dim usedword(66) As Boolean 'Stores wether a word has been used. As the last box wont allow me to make it empty (Word index 65)
    Dim usedcounter As Integer = 0
    Dim failcount As Integer = 0 'Stores number of times the user failed the game
    Dim wordnumber As Integer 'Stores the word the user is using
    Dim correctletters As Integer 'STores number of correct letters the user has
    Dim skip As Boolean = False 'STores wether the game is skipping or not
    Private Sub fillarray()
        'Stores the buttons in an array for easier usage
        buttons(1) = UTPictureBoxA
        buttons(2) = UTPictureBoxB
        buttons(3) = UTPictureBoxC
        buttons(4) = UTPictureBoxD
        buttons(5) = UTPictureBoxE
        buttons(6) = UTPictureBoxF
        buttons(7) = UTPictureBoxG
        buttons(8) = UTPictureBoxH
        buttons(9) = UTPictureBoxI
        buttons(10) = UTPictureBoxJ
        buttons(11) = UTPictureBoxK
        buttons(12) = UTPictureBoxL
        buttons(13) = UTPictureBoxM
        buttons(14) = UTPictureBoxN
        buttons(15) = UTPictureBoxO
        buttons(16) = UTPictureBoxP
        buttons(17) = UTPictureBoxQ
        buttons(18) = UTPictureBoxR
        buttons(19) = UTPictureBoxS
        buttons(20) = UTPictureBoxT
        buttons(21) = UTPictureBoxU
        buttons(22) = UTPictureBoxV
        buttons(23) = UTPictureBoxW
        buttons(24) = UTPictureBoxX
        buttons(25) = UTPictureBoxY
        buttons(26) = UTPictureBoxZ
        picture(0) = UTpicturebox1
        picture(1) = UTpicturebox2
        picture(2) = UTpicturebox3
        picture(3) = UTpicturebox4
        picture(4) = UTpicturebox5
        picture(5) = UTpicturebox6
        picture(6) = UTpicturebox7
        picture(7) = UTpicturebox8
        boxes(1) = UTLetter1
        boxes(2) = UTLetter2
        boxes(3) = UTLetter3
        boxes(4) = UTLetter4
        boxes(5) = UTLetter5
        boxes(6) = UTLetter6
        boxes(7) = UTLetter7
        boxes(8) = UTLetter8
        boxes(9) = UTLetter9
        boxes(10) = UTLetter10
        boxes(11) = UTLetter11
        boxes(12) = UTLetter12
        boxes(13) = UTLetter13
        boxes(14) = UTLetter14
        boxes(15) = UTLetter15
        boxes(16) = UTLetter16
        boxes(17) = UTLetter17
        boxes(18) = UTLetter18
        boxes(19) = UTLetter19
        boxes(20) = UTLetter20
        boxes(21) = UTLetter21
        boxes(22) = UTLetter22
        boxes(23) = UTLetter23
        boxes(24) = UTLetter24
        boxes(25) = UTLetter25
        boxes(26) = UTLetter26
        boxes(27) = UTLetter27
        boxes(28) = UTLetter28
        boxes(29) = UTLetter29
        boxes(30) = UTLetter30
        wordbank(1) = "FLOWEY"
        wordbank(2) = "TORIEL"
        wordbank(3) = "SANS"
        wordbank(4) = "FRISK"
        wordbank(5) = "PAPYRUS"
        wordbank(6) = "UNDYNE"
        wordbank(7) = "ALPHYS"
        wordbank(8) = "METTATON"
        wordbank(9) = "ASGORE"
        wordbank(10) = "ASRIEL"
        wordbank(11) = "CHARA"
        wordbank(12) = "TEMMIE"
        wordbank(13) = "BRATTY"
        wordbank(14) = "CATTY"
        wordbank(15) = "BURGERPANTS"
        wordbank(16) = "THE SNOWMAN"
        wordbank(17) = "GRILLBY"
        wordbank(18) = "MONSTER KID"
        wordbank(19) = "ONIONSAN"
        wordbank(20) = "HEATS FLAMESMAN"
        wordbank(21) = "GERSON"
        wordbank(22) = "DUMMY"
        wordbank(23) = "FROGGIT"
        wordbank(24) = "WHIMSUN"
        wordbank(25) = "LOOX"
        wordbank(26) = "VEGETOID"
        wordbank(27) = "MIGOSP"
        wordbank(28) = "MOLDSMAL"
        wordbank(29) = "NAPSTABLOOK"
        wordbank(30) = "SNOWDRAKE"
        wordbank(31) = "ICE CAP"
        wordbank(32) = "LESSER DOG"
        wordbank(33) = "CHILLDRAKE"
        wordbank(34) = "GYFTROT"
        wordbank(35) = "DOGGO"
        wordbank(36) = "DOGAMY"
        wordbank(37) = "DOGARESSA"
        wordbank(38) = "GREATER DOG"
        wordbank(39) = "GLYDE"
        wordbank(40) = "JERRY"
        wordbank(41) = "AARON"
        wordbank(42) = "WOSHUA"
        wordbank(43) = "MOLDBYGG"
        wordbank(44) = "SHYREN"
        wordbank(45) = "MAD DUMMY"
        wordbank(46) = "GLAD DUMMY"
        wordbank(47) = "MUFFET"
        wordbank(48) = "VULKIN"
        wordbank(49) = "TSUNDERPLANE"
        wordbank(50) = "PYROPE"
        wordbank(51) = "SO SORRY"
        wordbank(52) = "ROYAL GUARDS"
        wordbank(53) = "FINAL FROGGIT"
        wordbank(54) = "WHIMSALOT"
        wordbank(55) = "ASTIGMATISM"
        wordbank(56) = "MADJICK"
        wordbank(57) = "KNIGHT KNIGHT"
        wordbank(58) = "METTATON EX"
        wordbank(59) = "METTATON NEO"
        wordbank(60) = "MEMORY HEAD"
        wordbank(61) = "ENDOGENY"
        wordbank(62) = "REAPER BIRD"
        wordbank(63) = "LEMON BREAD"
        wordbank(64) = "SNOWDRAKES MOTHER"
        wordbank(65) = "ANNOYING DOG"
        wordbank(66) = "W D GASTER"
        usedword(1) = False
        usedword(2) = False
        usedword(3) = False
        usedword(4) = False
        usedword(5) = False
        usedword(6) = False
        usedword(7) = False
        usedword(8) = False
        usedword(9) = False
        usedword(10) = False
        usedword(11) = False
        usedword(12) = False
        usedword(13) = False
        usedword(14) = False
        usedword(15) = False
        usedword(16) = False
        usedword(17) = False
        usedword(18) = False
        usedword(19) = False
        usedword(20) = False
        usedword(21) = False
        usedword(22) = False
        usedword(23) = False
        usedword(24) = False
        usedword(25) = False
        usedword(26) = False
        usedword(27) = False
        usedword(28) = False
        usedword(29) = False
        usedword(30) = False
        usedword(31) = False
        usedword(32) = False
        usedword(33) = False
        usedword(34) = False
        usedword(35) = False
        usedword(36) = False
        usedword(37) = False
        usedword(38) = False
        usedword(39) = False
        usedword(40) = False
        usedword(41) = False
        usedword(42) = False
        usedword(43) = False
        usedword(44) = False
        usedword(45) = False
        usedword(46) = False
        usedword(47) = False
        usedword(48) = False
        usedword(49) = False
        usedword(50) = False
        usedword(51) = False
        usedword(52) = False
        usedword(53) = False
        usedword(54) = False
        usedword(55) = False
        usedword(56) = False
        usedword(57) = False
        usedword(58) = False
        usedword(59) = False
        usedword(60) = False
        usedword(61) = False
        usedword(62) = False
        usedword(63) = False
        usedword(64) = False
        usedword(65) = False
        usedword(66) = False

    End Sub
    Private Sub Hangman_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' fillarray has to run first, because resetgame works through the buttons array.
        fillarray()
        resetgame()


    End Sub
    Private Sub UTPictureBoxA_Click(sender As Object, e As EventArgs) Handles UTPictureBoxA.Click, UTPictureBoxB.Click, UTPictureBoxC.Click, UTPictureBoxD.Click, UTPictureBoxE.Click, UTPictureBoxF.Click, UTPictureBoxG.Click, UTPictureBoxH.Click, UTPictureBoxI.Click, UTPictureBoxJ.Click, UTPictureBoxK.Click, UTPictureBoxL.Click, UTPictureBoxM.Click, UTPictureBoxN.Click, _
            UTPictureBoxV.Click, UTPictureBoxX.Click, UTPictureBoxZ.Click, UTPictureBoxS.Click, UTPictureBoxR.Click, UTPictureBoxT.Click, UTPictureBoxY.Click, UTPictureBoxU.Click, UTPictureBoxO.Click, UTPictureBoxP.Click, UTPictureBoxW.Click, UTPictureBoxQ.Click
        Dim senderPictureBox As PictureBox = DirectCast(sender, PictureBox) 'Stores the sender button
        Dim StringMakerforinfo As String
        StringMakerforinfo = senderPictureBox.Name 'Stores the name of the button
        ' Maps the clicked control to its slot by the last letter of its name. Asc("A") is 65, so
        ' "UTPictureBoxQ" gives 81 - 64 = 17, which is buttons(17). This only works while every
        ' letter button's name ends in its capital letter.
        buttons(Asc(Microsoft.VisualBasic.Right(StringMakerforinfo, 1)) - 64).Enabled = False 'Disables button
        buttons(Asc(Microsoft.VisualBasic.Right(StringMakerforinfo, 1)) - 64).Visible = False 'Makes button invisible
        lettercheck(Microsoft.VisualBasic.Right(StringMakerforinfo, 1)) 'Checks what letter was pressed and if part of word
    End Sub
    Private Sub wordselect()
        Dim wordlen As Integer  'Stores word length
        Randomize() 'Makes random number with new seed
        ' Rnd is at least 0 and below 1, so this gives 1 to 66. For example, 0.5 gives Int(33) + 1
        ' = 34.
        wordnumber = Int(Rnd() * 66) + 1 'Gives new number to itself
        repeatcheck() 'Checks to see if it was used
        ' Keeps drawing until repeatcheck finds an unused index. It cannot run forever, because
        ' repeatcheck clears the list once all 66 are used.
        Do While skip = True 'Repeats code above until it stumbles across a number that hasent been used 
            wordnumber = Int(Rnd() * 66) + 1
            repeatcheck()
        Loop 'Causes program to loop
        wordlen = Len(wordbank(wordnumber)) 'Length of current word is stored
        ' Boxes only go up to 30, so no word in the bank may be longer than 30 characters.
        For i = 1 To wordlen 'Sets the boxes to visible
            boxes(i).Visible = True
        Next
        ' This has to run after the word is picked and after initialise has zeroed correctletters,
        ' since it adds the spaces to that count.
        lettercheck(" ") 'Sends the space so spaces in the word are shown and counted
    End Sub
    Private Sub UTPictureboxStart_Click(sender As Object, e As EventArgs) Handles UTPictureboxStart.Click
        ' The order matters here. initialise hides every box, so it has to come before wordselect
        ' shows the boxes for the new word.
        startgame()
        initialise()
        wordselect()
        picturereset()

    End Sub
    Private Sub picturereset()
        For i = 1 To 7
            picture(i).Visible = False
        Next
        ' picture(0) is the empty starting gallows.
        picture(0).Visible = True
        UTpicturebox9.Visible = False 'This line makes the game playable. Problem: Im using pictureboxes instead of one, this will make window wasted but will allow me to do animations (Or for now etc that may need to work with pictures of various sizes). Problem 2: Using a seperate picture box for the victory picture is lazy but hey 32 hours until deadline

    End Sub
    Private Sub pictureupdate()
        failcount = failcount + 1 'Adds new lost step
        If (failcount >= 1) Then
            ' Miss n shows picture(n) and hides the one before it. The third miss shows picture(3)
            ' and hides picture(2).
            picture(failcount).Visible = True 'Picture with same number as fail stage in array is made visible
            picture(failcount - 1).Visible = False
        End If
        ' After seven misses the round is lost. resetgame hides the letters, so no more guesses
        ' can be made until Start is pressed.
        If (failcount = 7) Then
            MsgBox("You Lost")
            resetgame()
        End If
    End Sub
    Private Sub lettercheck(ByVal letter As Char)
        Dim lettermatch As Boolean = False
        Dim wordlen As Integer
        wordlen = Len(wordbank(wordnumber))
        For i = 1 To wordlen
            ' Mid is 1-based, so character i of the word lines up with boxes(i).
            If letter = Mid(wordbank(wordnumber), i, 1) Then
                ' The image is looked up by the letter itself, so each letter A to Z needs a
                ' resource with exactly that name.
                boxes(i).Image = My.Resources.ResourceManager.GetObject(letter)
                lettermatch = True
                ' This counts once per matching position, so guessing S in "SANS" adds 2. A button
                ' is disabled and hidden once clicked, so the same letter can't be counted twice.
                correctletters = correctletters + 1
            End If
        Next
        ' The win test compares against the full length, spaces included. For "ICE CAP" (7
        ' characters), the opening space pass counts 1 and the six letters make up the other 6.
        If correctletters = Len(wordbank(wordnumber)) Then
            MsgBox("Winner")
            resetgame()
        End If
        ' The space pass must never count as a miss, or every word without a space would start one
        ' gallows step down.
        If letter = " " Then 'This code is used for the first letter to ensure it is accounted for, Will be used elsewhere for changing stages etc.
            lettermatch = True
        End If
        If lettermatch = False Then
            pictureupdate()
        End If
    End Sub
    Private Sub initialise()
        For i = 1 To 30
            boxes(i).Image = My.Resources.__ 'Resets all the boxes to default and invisible
            boxes(i).Visible = False
        Next
        failcount = 0 'Zeros gamestate variables and different numbers
        correctletters = 0
        wordnumber = 0
    End Sub
    Private Sub resetgame()
        ' The boxes and gallows are left as they are, so the finished word and picture stay on
        ' screen until the next Start.
        For i = 1 To 26 'Disables all the buttons
            buttons(i).Enabled = False
            buttons(i).Visible = False
        Next
        UTPictureboxStart.Enabled = True 'Enables start button
        UTPictureboxStart.Visible = True

    End Sub
    Private Sub startgame()
        UTPictureboxStart.Enabled = False 'Makes start button unpressable
        UTPictureboxStart.Visible = False
        For i = 1 To 26 'Enables all buttons Top -> Bottom -> Left -> Right
            buttons(i).Enabled = True
            buttons(i).Visible = True
        Next
    End Sub
    Private Sub repeatcheck()
        ' usedcounter only goes up on a fresh index, so it reaches 66 only after every index from
        ' 1 to 66 has been drawn once. The flags are cleared before the current draw is checked.
        If usedcounter = 66 Then
            MsgBox("Re-Shuffling Word List")
            For i = 1 To 66
                usedword(i) = False
            Next
            usedcounter = 0
        End If
        If usedword(wordnumber) = True Then
            skip = True
        Else
            usedword(wordnumber) = True
            usedcounter = usedcounter + 1
            skip = False
        End If
    End Sub
End Class
