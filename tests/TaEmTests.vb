Imports System.Windows.Forms
Imports Xunit

Public Class TaEmTests

    ' Das Hauptfenster wird gebaut wie beim Start: sieben Seiten, Leistenbilder und Plätze aus TaEm.resx.
    <Fact>
    Public Sub HauptfensterIstZusammengesetzt()
        Using f As New TaEm()
            ' Find with searchAll True searches nested containers as well, and the index (0)
            ' throws if no control named Tab exists.
            Dim seiten = CType(f.Controls.Find("Tab", True)(0), TabControl).TabPages.Cast(Of TabPage)()
            ' Assert.Equal compares the page texts in order, so adding, removing or reordering a
            ' tab page fails this test.
            Assert.Equal({"Registrierung", "Vorlagen", "Programm", "Sprache", "CAD", "LISP", "Info"}, seiten.Select(Function(s) s.Text))
            Dim leiste = CType(f.Controls("mnuTS"), ToolStrip)
            For Each knopf In {"mnuTsErw", "mnuTsFix", "mnuTsAus", "mnuTsHilf", "mnuReg", "mnuTsMin"}
                ' Items looks a button up by its Name; a misspelled key returns Nothing and fails
                ' here with an exception instead of an assertion.
                Assert.NotNull(leiste.Items(knopf).Image)
            Next
            Assert.Equal(DockStyle.Fill, f.Controls("SC1").Dock)
            Assert.Equal("Name", f.Controls.Find("regNamenT", True)(0).Text)
        End Using
    End Sub

    ' Auf keiner Seite verdeckt ein Steuerelement ein anderes, und jedes beschriftete trägt seinen Text.
    <Fact>
    Public Sub SeitenSindLesbarAngeordnet()
        Using f As New TaEm()
            For Each seite As TabPage In CType(f.Controls.Find("Tab", True)(0), TabControl).TabPages
                ' Only the first child decides: if it is a Panel, that panel's children are
                ' compared instead of the page's own.
                Dim teile = If(TypeOf seite.Controls(0) Is Panel, seite.Controls(0).Controls, seite.Controls).Cast(Of Control)().ToList()
                For Each teil In teile
                    If TypeOf teil Is ButtonBase OrElse TypeOf teil Is Label Then Assert.False(teil.Text = "", teil.Name)
                    For Each anderes In teile.Where(Function(t) t IsNot teil)
                        ' Each pair is checked in both orders, and touching edges pass: bounds at
                        ' X=0 with width 10 and at X=10 do not intersect.
                        Assert.False(teil.Bounds.IntersectsWith(anderes.Bounds), teil.Name & " / " & anderes.Name)
                    Next
                Next
            Next
        End Using
    End Sub

End Class
