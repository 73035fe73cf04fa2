''' <summary>
''' Fills an about dialog when it loads, choosing its window title and body text from the
''' application info and from the language caption on the main form. The title comes from the
''' assembly's Title attribute, or from the assembly name when that is empty. The body is one of two
''' fixed texts, one Russian and one English, picked from the main form's language button caption at
''' load time. Changing that caption later does not update a dialog that has already loaded.
''' </summary>
Public NotInheritable Class AboutBox
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once per form instance, before it is first shown, so a reused instance keeps the title
    ''' and text it was given then.
    ''' </summary>
    Private Sub AboutBox_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Set the title of the form.
        Dim applicationTitle As String
        ' An empty Title attribute yields "", so this test decides whether to fall back to the
        ' assembly name.
        If My.Application.Info.Title <> "" Then
            applicationTitle = My.Application.Info.Title
        Else
            ' GetFileNameWithoutExtension cuts at the last dot, so an assembly named "Demo.App"
            ' gives "Demo", while "Demo" stays "Demo".
            applicationTitle = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If

        ' Reading My.Forms.Form1 creates the default main form instance if none exists yet. The
        ' caption is matched exactly and case-sensitively: "EN" selects the Russian title and
        ' text, and "RU" selects the English ones. Any other caption leaves both at their designer
        ' values.
        If My.Forms.Form1.ButtonLanguage.Text = "EN" Then
            Me.Text = String.Format("О программе {0}", applicationTitle)
            ' Paragraphs here are separated by vbCrLf, whereas the English text below uses vbLf
            ' alone.
            Me.txtAbout.Text = ("Данная програма позволяет менять прошивки, модель устройства, на некоторых моделях может поднять максимальную скорость, проверяет целостность бутлоадера и прошивки." & vbCrLf &
                "Поддерживаются такие модели:" & vbCrLf &
                "Mini/pro, эта модель имеет один бутлоадер на все ревизии плат, программа считывает многие пользовательские данные, и можно менять почти все прошивки." & vbCrLf &
                "One C/E/P, тут поддержка трех бутлоадеров, программа определяет версию платы и отличает версии с 6 мосфет-транзисторами и 12. Так же позволяет менять версии прошивок, модель (для увеличения максимальной скорости). Тут уже присутствуют 2 не вышедшие прошивки, лично мне нравиться версия 1.4.3" & vbCrLf &
                "One A1/B1/S2, в этой модели 2 бутлоадера, можно менять прошивки и модели. Так же тут есть одна невышедшая прошивка 1.0.9 и на основе её мод 7.6.0, в этом моде увеличена максимальная скорость с двумя батареями до 30км/ч. Я много работал, и сделал для продажи прошивку Turbo, в эту сборку она не попадёт. Эта прошивка может работать с любой АКБ и в ней повышена мощность." & vbCrLf &
                "One Z6/Z8/Z10, довольно новая модель, пока есть один бутлоадер, и одна прошивка. Поэтому пока сделана поддержка смены моделей, для увеличения скорости и чтение данных." & vbCrLf &
                "PTR Elite, данная модель поддерживается частично. В ней 4 процессора, и пока сделанна поддержка только основного процессора, в котором хранятся данные и прошивка. Есть 2 версии бутлоадеров. В дальнейшем я сделаю возможность смены прошивок всех устройств." & vbCrLf &
                "Так же в дальнейших планах будет редактор и просмотр состояния BMS и BLE некоторых моделей." & vbCrLf &
                "Если кто финансово поддержит проект - буду рад, PayPal donate@mail.example , Payoneer 12345678")
        ElseIf My.Forms.Form1.ButtonLanguage.Text = "RU" Then
            ' Both branches format the same applicationTitle, so only the prefix before the name
            ' differs between languages.
            Me.Text = String.Format("About {0}", applicationTitle)
            Me.txtAbout.Text = ("This program allows you to change the firmware, the model of the device and on some models it can increase the maximum speed and check the integrity of the bootloader and firmware." & vbLf &
                "The following models are supported:" & vbLf &
                "Mini / pro: This model uses the same bootloader for all board revisions, the program reads lots of user data, and you can upgrade/downgrade to almost any firmware." & vbLf &
                "One C / E / P: Supports three bootloaders, the program determines the version of the board and distinguishes between versions with 6 mosfet transistors and 12. It also allows you to change the firmware version and the model (to increase the maximum speed). There are already 2 unreleased firmware. I personally like version 1.4.3" & vbLf &
                "One A1 / B1 / S2: There are 2 bootloaders in this model, you can change the firmware and model. There is one unreleased firmware 1.0.9.  Based on this I developed the 7.6.0 firmware. This increases the maximum speed to 30km/h with two batteries. I worked hard on a Turbo firmware, that is for sale. This firmware works with both single and dual batteries and has increased power." & vbLf &
                "One Z6 / Z8 / Z10: This is a fairly new model, it has only a single bootloader, and single firmware. It supports changing models to increase the speed and read user data." & vbLf &
                "PTR Elite: This model is partially supported. It has 4 processors, and for now this program only has support for the main processor, in which the data and firmware are stored. There are 2 versions of bootloaders. In the future, I will make it possible to change the firmware of all 4 processors." & vbLf &
                "Also in the future plans will be the editor and the ability to view the status of BMS and BLE of some models." & vbLf &
                "If anyone would like to finacially support the project I would be greatful, PayPal donate@mail.example, Payoneer 12345678")
        End If

    End Sub

End Class
