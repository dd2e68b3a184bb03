Option Strict On
Option Explicit On

Namespace My.Resources

    Partial Friend Module Resources

        '''<summary>
        '''  Looks up a localized string similar to 1.4.1	Vorgangsart = Erstmeldung.
        '''</summary>
        Friend ReadOnly Property DE70120700() As String
            Get
                Return ResourceManager.GetString("DE70120700", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 1.1.23	Fondsbezogene BIC: SWIFT-Code.
        '''</summary>
        Friend ReadOnly Property DE70130800() As String
            Get
                Return ResourceManager.GetString("DE70130800", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 1.1.25	Fondsbezogene Bankverbindung - Kontonummer.
        '''</summary>
        Friend ReadOnly Property DE70133300() As String
            Get
                Return ResourceManager.GetString("DE70133300", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 1.2.0	Nachrichtenkopf.
        '''</summary>
        Friend ReadOnly Property DE70150000() As String
            Get
                Return ResourceManager.GetString("DE70150000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 1.3.0	Nachrichtenabschluss.
        '''</summary>
        Friend ReadOnly Property DE70160000() As String
            Get
                Return ResourceManager.GetString("DE70160000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 1.6.22	Thesaurierung: Thesaurierungsbetrag pro Anteil.
        '''</summary>
        Friend ReadOnly Property DE70163370() As String
            Get
                Return ResourceManager.GetString("DE70163370", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 1.7.15	Bezug von Anteilen: Anteile wieder angelegt.
        '''</summary>
        Friend ReadOnly Property DE70166486() As String
            Get
                Return ResourceManager.GetString("DE70166486", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 1.6.30	Ausschüttung (inkl. BIW): Letzter Kurstag zur Fonds-Ex-Dividende.
        '''</summary>
        Friend ReadOnly Property DE70169132() As String
            Get
                Return ResourceManager.GetString("DE70169132", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 1.6.60	Ausschüttung (inkl. BIW): Zusätzliche Zahlungen.
        '''</summary>
        Friend ReadOnly Property DE70169165() As String
            Get
                Return ResourceManager.GetString("DE70169165", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 1.6.81	Ausschüttung (inkl. BIW): Steuerfreie Erträge Ausland (mit Steuerabzug).
        '''</summary>
        Friend ReadOnly Property DE70169168() As String
            Get
                Return ResourceManager.GetString("DE70169168", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 1.6.82	Ausschüttung (inkl. BIW): Steuerfreie Erträge Ausland (ohne Steuerabzug).
        '''</summary>
        Friend ReadOnly Property DE70169186() As String
            Get
                Return ResourceManager.GetString("DE70169186", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 1.6.86	Ausschüttung (inkl. BIW): Wählbar.
        '''</summary>
        Friend ReadOnly Property DE70169190() As String
            Get
                Return ResourceManager.GetString("DE70169190", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 1.6.87	Ausschüttung (inkl. BIW): Fondsgebundene Lebensversicherung.
        '''</summary>
        Friend ReadOnly Property DE70169191() As String
            Get
                Return ResourceManager.GetString("DE70169191", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 1.6.91	Ausschüttung (inkl. BIW): Gläubigerstatus.
        '''</summary>
        Friend ReadOnly Property DE70169195() As String
            Get
                Return ResourceManager.GetString("DE70169195", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 1.7.26	Rücknahme von Anteilen: Telefonisch anweisbar.
        '''</summary>
        Friend ReadOnly Property DE70169310() As String
            Get
                Return ResourceManager.GetString("DE70169310", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 1.7.31	Rücknahme von Anteilen: Freistellungsauftrag.
        '''</summary>
        Friend ReadOnly Property DE70169331() As String
            Get
                Return ResourceManager.GetString("DE70169331", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 1.7.33	Rücknahme von Anteilen: FATCA-relevant.
        '''</summary>
        Friend ReadOnly Property DE70169333() As String
            Get
                Return ResourceManager.GetString("DE70169333", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 1.7.51	Rücknahme von Anteilen: Prozentsatz.
        '''</summary>
        Friend ReadOnly Property DE70169351() As String
            Get
                Return ResourceManager.GetString("DE70169351", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 1.7.56	Rücknahme von Anteilen: Differenzbetrag.
        '''</summary>
        Friend ReadOnly Property DE70169356() As String
            Get
                Return ResourceManager.GetString("DE70169356", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 1.7.82	Rücknahme von Anteilen: Verfügungsart.
        '''</summary>
        Friend ReadOnly Property DE70169382() As String
            Get
                Return ResourceManager.GetString("DE70169382", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 1.7.83	Rücknahme von Anteilen: Kennzeichen für Entnahme/Überentnahme.
        '''</summary>
        Friend ReadOnly Property DE70169383() As String
            Get
                Return ResourceManager.GetString("DE70169383", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 1.7.88	Rücknahme von Anteilen: In Abrechnung wählbar.
        '''</summary>
        Friend ReadOnly Property DE70169388() As String
            Get
                Return ResourceManager.GetString("DE70169388", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 1.8.2	Übertrag von Anteilen: Referenznummer mangels einer eindeutigen Referenznummer des Auftraggebers (Erstschreiber).
        '''</summary>
        Friend ReadOnly Property DE70169402() As String
            Get
                Return ResourceManager.GetString("DE70169402", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 1.8.10	Übertrag von Anteilen: Anteile (Stück/Bruchteile).
        '''</summary>
        Friend ReadOnly Property DE70169410() As String
            Get
                Return ResourceManager.GetString("DE70169410", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 1.8.13	Übertrag von Anteilen: Art der Ausbuchung aus der abliefernden Stelle.
        '''</summary>
        Friend ReadOnly Property DE70169413() As String
            Get
                Return ResourceManager.GetString("DE70169413", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 1.9.5	Fondssperre setzen, aufheben: Anteile (Stück).
        '''</summary>
        Friend ReadOnly Property DE70169450() As String
            Get
                Return ResourceManager.GetString("DE70169450", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 1.9.14	Fondssperre setzen, aufheben: Verfügungsart.
        '''</summary>
        Friend ReadOnly Property DE70169459() As String
            Get
                Return ResourceManager.GetString("DE70169459", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 1.9.15	Fondssperre setzen, aufheben: Kennzeichen für Entnahme/Überentnahme.
        '''</summary>
        Friend ReadOnly Property DE70169460() As String
            Get
                Return ResourceManager.GetString("DE70169460", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 1.10.1	Umtausch von Anteilen: Referenznummer mangels einer eindeutigen Referenznummer des Auftraggebers (Erstschreiber).
        '''</summary>
        Friend ReadOnly Property DE70169464() As String
            Get
                Return ResourceManager.GetString("DE70169464", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 1.10.12	Umtausch von Anteilen: Verfügungsart.
        '''</summary>
        Friend ReadOnly Property DE70169465() As String
            Get
                Return ResourceManager.GetString("DE70169465", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 1.10.13	Umtausch von Anteilen: Kennzeichen für Entnahme/Überentnahme.
        '''</summary>
        Friend ReadOnly Property DE70169466() As String
            Get
                Return ResourceManager.GetString("DE70169466", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 1.10.81	Umtausch von Anteilen: Verkauf.
        '''</summary>
        Friend ReadOnly Property DE70169470() As String
            Get
                Return ResourceManager.GetString("DE70169470", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 1.10.82	Umtausch von Anteilen: In Abrechnung wählbar.
        '''</summary>
        Friend ReadOnly Property DE70169474() As String
            Get
                Return ResourceManager.GetString("DE70169474", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 1.11.0	Ersatzpositionen Geldmarktfonds: Fondsbezeichnung und Ersatzfondsbezeichnung.
        '''</summary>
        Friend ReadOnly Property DE70169476() As String
            Get
                Return ResourceManager.GetString("DE70169476", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 1.12.7	Shareholderversammlung: Textschlüssel.
        '''</summary>
        Friend ReadOnly Property DE70169509() As String
            Get
                Return ResourceManager.GetString("DE70169509", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 1.13.11	Änderung der Kündigungsfrist: Kündigungsfrist.
        '''</summary>
        Friend ReadOnly Property DE70169521() As String
            Get
                Return ResourceManager.GetString("DE70169521", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 1.13.14	Änderung der Kündigungsfrist: Prospektdaten.
        '''</summary>
        Friend ReadOnly Property DE70169524() As String
            Get
                Return ResourceManager.GetString("DE70169524", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 1.14.8	Änderung des Ausgabeaufschlages/Aufschlag beim Tausch: Prospektdaten.
        '''</summary>
        Friend ReadOnly Property DE70169530() As String
            Get
                Return ResourceManager.GetString("DE70169530", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 1.15.0	Nachschubposition.
        '''</summary>
        Friend ReadOnly Property DE70169538() As String
            Get
                Return ResourceManager.GetString("DE70169538", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 1.15.3	Nachschubposition: Verfügung.
        '''</summary>
        Friend ReadOnly Property DE70169541() As String
            Get
                Return ResourceManager.GetString("DE70169541", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 1.15.4	Nachschubposition: Kennzeichen für Entnahme/Überentnahme.
        '''</summary>
        Friend ReadOnly Property DE70169543() As String
            Get
                Return ResourceManager.GetString("DE70169543", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 1.16.14	Zinsen: Zinssatz.
        '''</summary>
        Friend ReadOnly Property DE70169558() As String
            Get
                Return ResourceManager.GetString("DE70169558", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 1.18.14	Schwebende Steuererstattung: Kennzeichen für Entnahme/Überentnahme.
        '''</summary>
        Friend ReadOnly Property DE70169566() As String
            Get
                Return ResourceManager.GetString("DE70169566", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 1.18.43	Schwebende Steuererstattung: Besteuerung auf fiktiven thesaurierten Gewinnen.
        '''</summary>
        Friend ReadOnly Property DE70169568() As String
            Get
                Return ResourceManager.GetString("DE70169568", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 1.18.61	Schwebende Steuererstattung: Ausschüttung anrechenbarer Körperschaftssteuer.
        '''</summary>
        Friend ReadOnly Property DE70169571() As String
            Get
                Return ResourceManager.GetString("DE70169571", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 1.18.76	Schwebende Steuererstattung: Wählbar.
        '''</summary>
        Friend ReadOnly Property DE70169575() As String
            Get
                Return ResourceManager.GetString("DE70169575", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 1.18.81	Schwebende Steuererstattung: Gläubigerstatus.
        '''</summary>
        Friend ReadOnly Property DE70169576() As String
            Get
                Return ResourceManager.GetString("DE70169576", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 1.18.96	Schwebende Steuererstattung: Verfügung.
        '''</summary>
        Friend ReadOnly Property DE70169585() As String
            Get
                Return ResourceManager.GetString("DE70169585", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 1.18.116	Schwebende Steuererstattung: Zuzuordnende Position.
        '''</summary>
        Friend ReadOnly Property DE70169598() As String
            Get
                Return ResourceManager.GetString("DE70169598", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 1.18.126	Schwebende Steuererstattung: Art der Meldung.
        '''</summary>
        Friend ReadOnly Property DE70169599() As String
            Get
                Return ResourceManager.GetString("DE70169599", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 1.18.130	Schwebende Steuererstattung: Steuerliche Besonderheit.
        '''</summary>
        Friend ReadOnly Property DE70169602() As String
            Get
                Return ResourceManager.GetString("DE70169602", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 1.18.136	Schwebende Steuererstattung: Betrag erstattet am.
        '''</summary>
        Friend ReadOnly Property DE70169605() As String
            Get
                Return ResourceManager.GetString("DE70169605", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 1.19.9	Kosten: Art der Kosteninformation.
        '''</summary>
        Friend ReadOnly Property DE70169614() As String
            Get
                Return ResourceManager.GetString("DE70169614", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 1.22.12	Anteilsklassenwechsel.
        '''</summary>
        Friend ReadOnly Property DE70169619() As String
            Get
                Return ResourceManager.GetString("DE70169619", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 1.26.4	Übertragung von Anteilen/Splitting: Telefonisch anweisbar.
        '''</summary>
        Friend ReadOnly Property DE70169653() As String
            Get
                Return ResourceManager.GetString("DE70169653", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 1.29.3	Ausschüttungsmeldung bei Kapitalschnitt: Telefonisch anweisbar.
        '''</summary>
        Friend ReadOnly Property DE70169693() As String
            Get
                Return ResourceManager.GetString("DE70169693", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 1.35.0	Kontrollsumme.
        '''</summary>
        Friend ReadOnly Property DE70190000() As String
            Get
                Return ResourceManager.GetString("DE70190000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 1.35.1	Status.
        '''</summary>
        Friend ReadOnly Property DE70190010() As String
            Get
                Return ResourceManager.GetString("DE70190010", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 1.38.0	Versteckte Änderungen.
        '''</summary>
        Friend ReadOnly Property DE70220000() As String
            Get
                Return ResourceManager.GetString("DE70220000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 1.38.2	Versteckte Änderungen: Feldname.
        '''</summary>
        Friend ReadOnly Property DE70220200() As String
            Get
                Return ResourceManager.GetString("DE70220200", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 1.38.3	Versteckte Änderungen: Feldinhalt.
        '''</summary>
        Friend ReadOnly Property DE70220300() As String
            Get
                Return ResourceManager.GetString("DE70220300", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 1.38.9	Versteckte Änderungen: Feldname.
        '''</summary>
        Friend ReadOnly Property DE70220900() As String
            Get
                Return ResourceManager.GetString("DE70220900", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 1.41.5	Fondssperre: ISIN.
        '''</summary>
        Friend ReadOnly Property DE70230600() As String
            Get
                Return ResourceManager.GetString("DE70230600", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 1.42.14	Fondsbezeichnung: Referenz-Nr..
        '''</summary>
        Friend ReadOnly Property DE70250150() As String
            Get
                Return ResourceManager.GetString("DE70250150", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 2.10.11	Entschädigungsbetrag: Dec 11.3.
        '''</summary>
        Friend ReadOnly Property DE70320090() As String
            Get
                Return ResourceManager.GetString("DE70320090", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 2.11.94	Entgelt: Dec 11.3.
        '''</summary>
        Friend ReadOnly Property DE70321194() As String
            Get
                Return ResourceManager.GetString("DE70321194", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 2.12.92	Abschluss: Dec 11.3.
        '''</summary>
        Friend ReadOnly Property DE70322192() As String
            Get
                Return ResourceManager.GetString("DE70322192", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 2.13.0	Dividendengarantie.
        '''</summary>
        Friend ReadOnly Property DE70350000() As String
            Get
                Return ResourceManager.GetString("DE70350000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 2.13.1	Dividendengarantie: Garantiezeit.
        '''</summary>
        Friend ReadOnly Property DE70351030() As String
            Get
                Return ResourceManager.GetString("DE70351030", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 11.1.95	Konsolidierung.
        '''</summary>
        Friend ReadOnly Property DE70362595() As String
            Get
                Return ResourceManager.GetString("DE70362595", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 2.18.58	Ergänzende Angaben zu Kosten: Kostendaten.
        '''</summary>
        Friend ReadOnly Property DE70380006() As String
            Get
                Return ResourceManager.GetString("DE70380006", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 2.19.0	Rücknahmebewegung.
        '''</summary>
        Friend ReadOnly Property DE70390000() As String
            Get
                Return ResourceManager.GetString("DE70390000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 2.19.1	Rücknahmebewegung: Referenz-Nr..
        '''</summary>
        Friend ReadOnly Property DE70390010() As String
            Get
                Return ResourceManager.GetString("DE70390010", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 2.19.18	Rücknahmebewegung: Besteuerung auf fiktiven thesaurierten Gewinnen.
        '''</summary>
        Friend ReadOnly Property DE70391800() As String
            Get
                Return ResourceManager.GetString("DE70391800", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 2.72.7	Zusätzliche Zahlungen: Art des Änderungssatzes für Bruchteile.
        '''</summary>
        Friend ReadOnly Property DE71020072() As String
            Get
                Return ResourceManager.GetString("DE71020072", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 2.72.12	Zusätzliche Zahlungen: Beschreibung.
        '''</summary>
        Friend ReadOnly Property DE71021270() As String
            Get
                Return ResourceManager.GetString("DE71021270", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 2.72.13	Zusätzliche Zahlungen: Art der zusätzlichen Zahlung.
        '''</summary>
        Friend ReadOnly Property DE71022182() As String
            Get
                Return ResourceManager.GetString("DE71022182", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 2.72.14	Zusätzliche Zahlungen: Art des Zinssatzes.
        '''</summary>
        Friend ReadOnly Property DE71023173() As String
            Get
                Return ResourceManager.GetString("DE71023173", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 2.73.0	Ausländische Quellensteuer.
        '''</summary>
        Friend ReadOnly Property DE71050000() As String
            Get
                Return ResourceManager.GetString("DE71050000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 2.73.1	Ausländische Quellensteuer: Steuersatz.
        '''</summary>
        Friend ReadOnly Property DE71051010() As String
            Get
                Return ResourceManager.GetString("DE71051010", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 2.73.2	Ausländische Quellensteuer: Quellensteuerland.
        '''</summary>
        Friend ReadOnly Property DE71052050() As String
            Get
                Return ResourceManager.GetString("DE71052050", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 2.73.3	Zins aus Währungsguthaben: Prozentsatz.
        '''</summary>
        Friend ReadOnly Property DE71061009() As String
            Get
                Return ResourceManager.GetString("DE71061009", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 2.73.4	Zins aus Währungsguthaben: Steuerart.
        '''</summary>
        Friend ReadOnly Property DE71062802() As String
            Get
                Return ResourceManager.GetString("DE71062802", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 2.74.0	Fondsgebundene Lebensversicherung.
        '''</summary>
        Friend ReadOnly Property DE71090000() As String
            Get
                Return ResourceManager.GetString("DE71090000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 2.76.19	Nachbesteuerung: Korrekturdaten Besteuerung auf fiktiven thesaurierten Gewinnen.
        '''</summary>
        Friend ReadOnly Property DE71120077() As String
            Get
                Return ResourceManager.GetString("DE71120077", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 2.76.20	Nachbesteuerung: Korrekturdaten Anrechenbarer Steueraufwand.
        '''</summary>
        Friend ReadOnly Property DE71120078() As String
            Get
                Return ResourceManager.GetString("DE71120078", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 2.77.5	Besteuerung auf fiktiven thesaurierten Gewinnen: Steuerfreier Teil.
        '''</summary>
        Friend ReadOnly Property DE71121176() As String
            Get
                Return ResourceManager.GetString("DE71121176", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 2.77.6	Besteuerung auf fiktiven thesaurierten Gewinnen: Art der Besteuerung auf fiktiven thesaurierten Gewinnen.
        '''</summary>
        Friend ReadOnly Property DE71122183() As String
            Get
                Return ResourceManager.GetString("DE71122183", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 2.78.2	Anzuwendender Körperschaftsteuersatz.
        '''</summary>
        Friend ReadOnly Property DE71140041() As String
            Get
                Return ResourceManager.GetString("DE71140041", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 2.78.3	Berechtigte Solidaritätszuschlagssatz.
        '''</summary>
        Friend ReadOnly Property DE71141041() As String
            Get
                Return ResourceManager.GetString("DE71141041", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 2.78.4	Berechtigte Kirchensteuersatz.
        '''</summary>
        Friend ReadOnly Property DE71142041() As String
            Get
                Return ResourceManager.GetString("DE71142041", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 2.79.0	Bruttoertrag.
        '''</summary>
        Friend ReadOnly Property DE71150000() As String
            Get
                Return ResourceManager.GetString("DE71150000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 2.79.1	Bruttoertrag: Anzahl verrechneter Steuerbeträge.
        '''</summary>
        Friend ReadOnly Property DE71151020() As String
            Get
                Return ResourceManager.GetString("DE71151020", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 2.79.24	Bruttoertrag: Art der Steigerung der ausschüttbaren Wertsteigerung.
        '''</summary>
        Friend ReadOnly Property DE71152570() As String
            Get
                Return ResourceManager.GetString("DE71152570", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 2.79.25	Bruttoertrag: Art der Minderung der ausschüttbaren Wertsteigerung.
        '''</summary>
        Friend ReadOnly Property DE71152680() As String
            Get
                Return ResourceManager.GetString("DE71152680", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 2.80.0	Steuerpflichtige Anlageerträge.
        '''</summary>
        Friend ReadOnly Property DE71160000() As String
            Get
                Return ResourceManager.GetString("DE71160000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 2.80.1	Steuerpflichtige Anlageerträge: Steuerbefreiung.
        '''</summary>
        Friend ReadOnly Property DE71160161() As String
            Get
                Return ResourceManager.GetString("DE71160161", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 2.80.7	Steuerpflichtige Anlageerträge: Steuerrechtlicher Ertragsausgleich.
        '''</summary>
        Friend ReadOnly Property DE71161964() As String
            Get
                Return ResourceManager.GetString("DE71161964", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 2.80.10	Steuerpflichtige Anlageerträge: Art der steuerpflichtigen Anlageerträge.
        '''</summary>
        Friend ReadOnly Property DE71162355() As String
            Get
                Return ResourceManager.GetString("DE71162355", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 2.80.12	Steuerpflichtige Anlageerträge: Steuerart.
        '''</summary>
        Friend ReadOnly Property DE71162804() As String
            Get
                Return ResourceManager.GetString("DE71162804", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 2.80.55	Steuerpflichtige Anlageerträge: Kapitalerträge GmbH&amp;CO.KG Anteile.
        '''</summary>
        Friend ReadOnly Property DE71165150() As String
            Get
                Return ResourceManager.GetString("DE71165150", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 2.81.5	Anrechenbare Körperschaftssteuer.
        '''</summary>
        Friend ReadOnly Property DE71180005() As String
            Get
                Return ResourceManager.GetString("DE71180005", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 2.82.0	Wertpapiere.
        '''</summary>
        Friend ReadOnly Property DE71190000() As String
            Get
                Return ResourceManager.GetString("DE71190000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 2.82.2	Wertpapiere: Bereinigungssumme.
        '''</summary>
        Friend ReadOnly Property DE71191000() As String
            Get
                Return ResourceManager.GetString("DE71191000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 3.1.0	Finanzdaten.
        '''</summary>
        Friend ReadOnly Property DE72000000() As String
            Get
                Return ResourceManager.GetString("DE72000000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 3.1.11	Finanzdaten: Art der Ausschüttung/Thesaurierung.
        '''</summary>
        Friend ReadOnly Property DE72012300() As String
            Get
                Return ResourceManager.GetString("DE72012300", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 3.2.0	Auftraggeberbezogene Informationen.
        '''</summary>
        Friend ReadOnly Property DE72020070() As String
            Get
                Return ResourceManager.GetString("DE72020070", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 3.1.1	Auftraggeberbezogene Informationen: Wegfall der Steuerart.
        '''</summary>
        Friend ReadOnly Property DE72021271() As String
            Get
                Return ResourceManager.GetString("DE72021271", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 3.2.5	Auftraggeberbezogene Informationen: Quartalsmeldung.
        '''</summary>
        Friend ReadOnly Property DE72021876() As String
            Get
                Return ResourceManager.GetString("DE72021876", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 3.3.0	Abstandnahme.
        '''</summary>
        Friend ReadOnly Property DE72030014() As String
            Get
                Return ResourceManager.GetString("DE72030014", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 3.3.3	Abstandnahme: Vordruckmuster Zinsen.
        '''</summary>
        Friend ReadOnly Property DE72030227() As String
            Get
                Return ResourceManager.GetString("DE72030227", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 3.3.6	Abstandnahme: Vordruckmuster Zinsen.
        '''</summary>
        Friend ReadOnly Property DE72030260() As String
            Get
                Return ResourceManager.GetString("DE72030260", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 3.4.0	Nicht erfasste Fonds.
        '''</summary>
        Friend ReadOnly Property DE72040046() As String
            Get
                Return ResourceManager.GetString("DE72040046", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 3.5.0	Fondsbezeichnung.
        '''</summary>
        Friend ReadOnly Property DE72050000() As String
            Get
                Return ResourceManager.GetString("DE72050000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 3.5.1	Fondsbezeichnung: Art des Fondsbezeichners.
        '''</summary>
        Friend ReadOnly Property DE72050101() As String
            Get
                Return ResourceManager.GetString("DE72050101", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 3.5.12	Fondsbezeichnung: Fondsgruppe.
        '''</summary>
        Friend ReadOnly Property DE72051210() As String
            Get
                Return ResourceManager.GetString("DE72051210", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 3.5.14	Fondsbezeichnung: Ausgabe and Rücknahmeaufschläge.
        '''</summary>
        Friend ReadOnly Property DE72051840() As String
            Get
                Return ResourceManager.GetString("DE72051840", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 3.6.4	ISIN: Art der Kennzeichnung.
        '''</summary>
        Friend ReadOnly Property DE72062152() As String
            Get
                Return ResourceManager.GetString("DE72062152", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 3.6.47	Ersatzposition Geldmarktfonds: Art der Angabe über Ȧnderungen des Fondstyps .
        '''</summary>
        Friend ReadOnly Property DE72069002() As String
            Get
                Return ResourceManager.GetString("DE72069002", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 3.6.50	Ersatzposition Geldmarktfonds: Art des Fondstyps.
        '''</summary>
        Friend ReadOnly Property DE72069005() As String
            Get
                Return ResourceManager.GetString("DE72069005", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 3.6.51	Dividende: Quartal.
        '''</summary>
        Friend ReadOnly Property DE72069034() As String
            Get
                Return ResourceManager.GetString("DE72069034", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 3.6.57	Ersatzposition Geldmarktfonds: Dividende.
        '''</summary>
        Friend ReadOnly Property DE72069036() As String
            Get
                Return ResourceManager.GetString("DE72069036", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 3.6.61	Name des Geldmarktfonds.
        '''</summary>
        Friend ReadOnly Property DE72069043() As String
            Get
                Return ResourceManager.GetString("DE72069043", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 3.6.77	Kapitalerhaltung.
        '''</summary>
        Friend ReadOnly Property DE72069105() As String
            Get
                Return ResourceManager.GetString("DE72069105", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 3.6.85	LU-Spezialfonds Datenpflichten.
        '''</summary>
        Friend ReadOnly Property DE72069113() As String
            Get
                Return ResourceManager.GetString("DE72069113", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 3.6.86	Ausschüttungssteuerpflichtiger Teil.
        '''</summary>
        Friend ReadOnly Property DE72069114() As String
            Get
                Return ResourceManager.GetString("DE72069114", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 3.6.93	Art der von der Kapitalerhaltung betroffenen Kennzahl.
        '''</summary>
        Friend ReadOnly Property DE72069119() As String
            Get
                Return ResourceManager.GetString("DE72069119", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 3.6.99	Required Investment: Art der Kennzahlen gemäß Fund-Type-Kennzeichen.
        '''</summary>
        Friend ReadOnly Property DE72069123() As String
            Get
                Return ResourceManager.GetString("DE72069123", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 3.6.105	Required Investment: Art der Meldung bzgl. der Ermittlung der Kennzahlen.
        '''</summary>
        Friend ReadOnly Property DE72069126() As String
            Get
                Return ResourceManager.GetString("DE72069126", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 3.6.126	Required Investment: Art der Kennzahlen Teil 2 gemäß Fund-Type-Kennzeichen.
        '''</summary>
        Friend ReadOnly Property DE72069132() As String
            Get
                Return ResourceManager.GetString("DE72069132", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 3.6.129	Required Investment: Art der Meldung bzgl. der Ermittlung der Kennzahlen Teil 2.
        '''</summary>
        Friend ReadOnly Property DE72069135() As String
            Get
                Return ResourceManager.GetString("DE72069135", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 3.6.149	Ausschüttungssteuerpflicht gemäß Fundstype.
        '''</summary>
        Friend ReadOnly Property DE72069155() As String
            Get
                Return ResourceManager.GetString("DE72069155", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 3.6.173	Taxhaftungsvertrag vorhanden.
        '''</summary>
        Friend ReadOnly Property DE72069179() As String
            Get
                Return ResourceManager.GetString("DE72069179", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 3.6.175	Geschäftsbetrieb in Deutschland.
        '''</summary>
        Friend ReadOnly Property DE72069181() As String
            Get
                Return ResourceManager.GetString("DE72069181", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 3.6.187	Vorgangsart.
        '''</summary>
        Friend ReadOnly Property DE72069193() As String
            Get
                Return ResourceManager.GetString("DE72069193", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 3.6.203	Status der erweiterten Steuerdaten.
        '''</summary>
        Friend ReadOnly Property DE72069209() As String
            Get
                Return ResourceManager.GetString("DE72069209", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 3.6.214	Qualifizierungsmerkmal zur Meldung der Kennzahlen bzw. Meldung des FATCA-relevantes.
        '''</summary>
        Friend ReadOnly Property DE72069220() As String
            Get
                Return ResourceManager.GetString("DE72069220", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 3.6.228	Fondsdomizil.
        '''</summary>
        Friend ReadOnly Property DE72069235() As String
            Get
                Return ResourceManager.GetString("DE72069235", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 3.6.255	Anteilsklassenkennzeichen.
        '''</summary>
        Friend ReadOnly Property DE72069263() As String
            Get
                Return ResourceManager.GetString("DE72069263", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 3.6.266	Derivatepositionen.
        '''</summary>
        Friend ReadOnly Property DE72069274() As String
            Get
                Return ResourceManager.GetString("DE72069274", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 3.6.300	Quellendaten für Trailerfees.
        '''</summary>
        Friend ReadOnly Property DE72069308() As String
            Get
                Return ResourceManager.GetString("DE72069308", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 3.6.321	Bekanntmachungsart.
        '''</summary>
        Friend ReadOnly Property DE72069329() As String
            Get
                Return ResourceManager.GetString("DE72069329", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 3.6.728	Liquides Vermögen: Art der Angaben.
        '''</summary>
        Friend ReadOnly Property DE72069736() As String
            Get
                Return ResourceManager.GetString("DE72069736", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 3.6.761	Fondsname Tochterfonds.
        '''</summary>
        Friend ReadOnly Property DE72069789() As String
            Get
                Return ResourceManager.GetString("DE72069789", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 3.7.0	Prozentuale Steuerpositionen.
        '''</summary>
        Friend ReadOnly Property DE72070001() As String
            Get
                Return ResourceManager.GetString("DE72070001", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 3.7.1	Prozentuale Steuerpositionen: Auftraggeberbezogener Wert.
        '''</summary>
        Friend ReadOnly Property DE72070024() As String
            Get
                Return ResourceManager.GetString("DE72070024", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 3.7.47	Prozentuale Steuerpositionen: Art des Finanzdatums  gemäß § 40a Abs. 2 InvStG.
        '''</summary>
        Friend ReadOnly Property DE72070324() As String
            Get
                Return ResourceManager.GetString("DE72070324", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 3.7.50	Quartalsspezifisches Finanzdatum.
        '''</summary>
        Friend ReadOnly Property DE72070365() As String
            Get
                Return ResourceManager.GetString("DE72070365", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 3.8.1	Positions-Finanzdaten.
        '''</summary>
        Friend ReadOnly Property DE72080001() As String
            Get
                Return ResourceManager.GetString("DE72080001", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 3.9.0	Bestandsdaten.
        '''</summary>
        Friend ReadOnly Property DE72090000() As String
            Get
                Return ResourceManager.GetString("DE72090000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 3.9.5	Bestandsdaten: Anzahl der Methodenwechsel.
        '''</summary>
        Friend ReadOnly Property DE72090500() As String
            Get
                Return ResourceManager.GetString("DE72090500", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 3.9.9	Bestandsdaten: Art der Änderung des Methodenwechsels.
        '''</summary>
        Friend ReadOnly Property DE72090900() As String
            Get
                Return ResourceManager.GetString("DE72090900", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 3.9.18	Besteuerung auf fiktiven thesaurierten Gewinnen.
        '''</summary>
        Friend ReadOnly Property DE72091800() As String
            Get
                Return ResourceManager.GetString("DE72091800", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 3.12.0	Beleihung.
        '''</summary>
        Friend ReadOnly Property DE72120078() As String
            Get
                Return ResourceManager.GetString("DE72120078", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 3.12.3	Beleihung: Kreditart.
        '''</summary>
        Friend ReadOnly Property DE72122181() As String
            Get
                Return ResourceManager.GetString("DE72122181", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 3.13.2	Assetmanagementgebühren.
        '''</summary>
        Friend ReadOnly Property DE72140052() As String
            Get
                Return ResourceManager.GetString("DE72140052", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 3.15.0	Ermäßigter Körperschaftssteuersatz.
        '''</summary>
        Friend ReadOnly Property DE72150000() As String
            Get
                Return ResourceManager.GetString("DE72150000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 3.15.4	Ermäßigter Körperschaftsteuersatz: Art des ermäßigten Körperschaftsteuersatzes.
        '''</summary>
        Friend ReadOnly Property DE72151340() As String
            Get
                Return ResourceManager.GetString("DE72151340", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 3.15.7	Ermäßigter Körperschaftsteuersatz: Einkünfte  aus Kapitalvermögen gemäß § 8a Abs. 3 KStG.
        '''</summary>
        Friend ReadOnly Property DE72151650() As String
            Get
                Return ResourceManager.GetString("DE72151650", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 3.15.10	Ermäßigter Körperschaftsteuersatz: Qualifizierungsmerkmal.
        '''</summary>
        Friend ReadOnly Property DE72151880() As String
            Get
                Return ResourceManager.GetString("DE72151880", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 3.15.12	Ermäßigter Körperschaftsteuersatz: Art der Anteile.
        '''</summary>
        Friend ReadOnly Property DE72152070() As String
            Get
                Return ResourceManager.GetString("DE72152070", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 3.16.8	Quartalskennzahl: Art des Finanzdatums  gemäß § 40a Abs. 2 InvStG.
        '''</summary>
        Friend ReadOnly Property DE72160818() As String
            Get
                Return ResourceManager.GetString("DE72160818", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 3.16.91	Besondere Anlageverhältnisse: Art des Indikators für Thesaurierung.
        '''</summary>
        Friend ReadOnly Property DE72169013() As String
            Get
                Return ResourceManager.GetString("DE72169013", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 3.16.92	Fremdförderer: Art des Indikators für die Umqualifizierung des Gewinns.
        '''</summary>
        Friend ReadOnly Property DE72169080() As String
            Get
                Return ResourceManager.GetString("DE72169080", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 3.16.124	Betriebsvorrichtung.
        '''</summary>
        Friend ReadOnly Property DE72169218() As String
            Get
                Return ResourceManager.GetString("DE72169218", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 3.16.132	Betriebsvorrichtung erwerbender Anleger.
        '''</summary>
        Friend ReadOnly Property DE72169246() As String
            Get
                Return ResourceManager.GetString("DE72169246", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 3.16.145	Verschmelzung: Art des Finanzdatums.
        '''</summary>
        Friend ReadOnly Property DE72169380() As String
            Get
                Return ResourceManager.GetString("DE72169380", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 3.16.174	Währung: Art des Währungskurses.
        '''</summary>
        Friend ReadOnly Property DE72169745() As String
            Get
                Return ResourceManager.GetString("DE72169745", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 3.16.185	Bekanntmachungsart.
        '''</summary>
        Friend ReadOnly Property DE72169756() As String
            Get
                Return ResourceManager.GetString("DE72169756", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 3.16.193	Bericht erwerbender Anleger.
        '''</summary>
        Friend ReadOnly Property DE72169764() As String
            Get
                Return ResourceManager.GetString("DE72169764", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 3.16.222	Berechnungsart.
        '''</summary>
        Friend ReadOnly Property DE72169812() As String
            Get
                Return ResourceManager.GetString("DE72169812", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 3.16.241	Fondssitz.
        '''</summary>
        Friend ReadOnly Property DE72169831() As String
            Get
                Return ResourceManager.GetString("DE72169831", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 3.17.0	Auftraggeberbezogene Finanzdaten.
        '''</summary>
        Friend ReadOnly Property DE72170007() As String
            Get
                Return ResourceManager.GetString("DE72170007", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 3.17.1	Auftraggeberbezogene Finanzdaten: Auftraggeberbezogener Wert.
        '''</summary>
        Friend ReadOnly Property DE72170024() As String
            Get
                Return ResourceManager.GetString("DE72170024", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 3.17.47	Auftraggeberbezogene Finanzdaten: JahresArt des Finanzdatums  gemäß § 40a Abs. 2 InvStG.
        '''</summary>
        Friend ReadOnly Property DE72170324() As String
            Get
                Return ResourceManager.GetString("DE72170324", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 3.17.50	Auftraggeberbezogene Finanzdaten: Jahresspezifisches Finanzdatum.
        '''</summary>
        Friend ReadOnly Property DE72170363() As String
            Get
                Return ResourceManager.GetString("DE72170363", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 3.18.2	Anleger-SocialtaxID.
        '''</summary>
        Friend ReadOnly Property DE72180002() As String
            Get
                Return ResourceManager.GetString("DE72180002", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 3.19.16	Nachträgliches Werbungskostenabzugsverbot gemäß § 3c Abs. 2 EStG.
        '''</summary>
        Friend ReadOnly Property DE72191600() As String
            Get
                Return ResourceManager.GetString("DE72191600", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 3.22.3	Anteilsklassendaten.
        '''</summary>
        Friend ReadOnly Property DE72220074() As String
            Get
                Return ResourceManager.GetString("DE72220074", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 3.22.16	Anteilsklassendaten: Quelle der Kennzahl.
        '''</summary>
        Friend ReadOnly Property DE72223182() As String
            Get
                Return ResourceManager.GetString("DE72223182", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 3.25.0	Schwellenwert.
        '''</summary>
        Friend ReadOnly Property DE72250000() As String
            Get
                Return ResourceManager.GetString("DE72250000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 3.25.1	Schwellenwert: Art des Schwellenwertes.
        '''</summary>
        Friend ReadOnly Property DE72250160() As String
            Get
                Return ResourceManager.GetString("DE72250160", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 3.15.5	Schwellenwert: Schwellenwert.
        '''</summary>
        Friend ReadOnly Property DE72251520() As String
            Get
                Return ResourceManager.GetString("DE72251520", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 3.26.2	Quell-Finanzdaten.
        '''</summary>
        Friend ReadOnly Property DE72261754() As String
            Get
                Return ResourceManager.GetString("DE72261754", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 3.26.9	Quell-Finanzdaten: Art der Quell-Finanzdaten.
        '''</summary>
        Friend ReadOnly Property DE72262401() As String
            Get
                Return ResourceManager.GetString("DE72262401", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 3.29.1	Einmalige und laufende Eigenkosten: Art der einmaligen und laufenden Eigenkosten.
        '''</summary>
        Friend ReadOnly Property DE72290100() As String
            Get
                Return ResourceManager.GetString("DE72290100", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 4.5.0	Ausschüttungsdaten.
        '''</summary>
        Friend ReadOnly Property DE73050000() As String
            Get
                Return ResourceManager.GetString("DE73050000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 4.5.12	Fondsgebundene Lebensversicherung: Qualifizierungsmerkmal.
        '''</summary>
        Friend ReadOnly Property DE73061191() As String
            Get
                Return ResourceManager.GetString("DE73061191", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 4.6.0	Steuerdaten.
        '''</summary>
        Friend ReadOnly Property DE73090000() As String
            Get
                Return ResourceManager.GetString("DE73090000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 4.6.2	Steuerdaten: Art der Steuerdaten.
        '''</summary>
        Friend ReadOnly Property DE73120075() As String
            Get
                Return ResourceManager.GetString("DE73120075", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 4.6.15	Steuerdaten: Art der Steuerdatenerfassung.
        '''</summary>
        Friend ReadOnly Property DE73140046() As String
            Get
                Return ResourceManager.GetString("DE73140046", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 4.7.0	Ertragsausgleichsdaten.
        '''</summary>
        Friend ReadOnly Property DE73150000() As String
            Get
                Return ResourceManager.GetString("DE73150000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 4.8.0	Auftraggeberbezogene Steuerdaten.
        '''</summary>
        Friend ReadOnly Property DE73160000() As String
            Get
                Return ResourceManager.GetString("DE73160000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 4.1.17	Auftraggeberbezogene Steuerdaten: Steuerart.
        '''</summary>
        Friend ReadOnly Property DE73180011() As String
            Get
                Return ResourceManager.GetString("DE73180011", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 4.9.0	Ersatzpositionen Geldmarktfonds.
        '''</summary>
        Friend ReadOnly Property DE73190000() As String
            Get
                Return ResourceManager.GetString("DE73190000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 4.9.15	Ersatzpositionen Geldmarktfonds: Vorgangsart.
        '''</summary>
        Friend ReadOnly Property DE73191500() As String
            Get
                Return ResourceManager.GetString("DE73191500", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 4.11.16	Weiterverwendete Ersatzposition.
        '''</summary>
        Friend ReadOnly Property DE73311600() As String
            Get
                Return ResourceManager.GetString("DE73311600", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 4.12.3	QuellenSteuerdaten: Art der steuerlichen Behandlung.
        '''</summary>
        Friend ReadOnly Property DE73320073() As String
            Get
                Return ResourceManager.GetString("DE73320073", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 4.12.4	QuellenSteuerdaten: Art der Steuerdaten.
        '''</summary>
        Friend ReadOnly Property DE73321177() As String
            Get
                Return ResourceManager.GetString("DE73321177", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 4.12.11	QuellenSteuerdaten: Art der komponentenspezifischen steuerlichen Behandlung.
        '''</summary>
        Friend ReadOnly Property DE73322380() As String
            Get
                Return ResourceManager.GetString("DE73322380", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 4.13.2	Steuerdaten.
        '''</summary>
        Friend ReadOnly Property DE73331700() As String
            Get
                Return ResourceManager.GetString("DE73331700", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 4.14.0	Auftraggeberbezogene Steuerdaten-Komponente.
        '''</summary>
        Friend ReadOnly Property DE73340046() As String
            Get
                Return ResourceManager.GetString("DE73340046", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property DE73350000() As String
            Get
                Return ResourceManager.GetString("DE73350000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 4.1.15	Fondsdomizil: Land.
        '''</summary>
        Friend ReadOnly Property DE73369264() As String
            Get
                Return ResourceManager.GetString("DE73369264", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 4.1.33	1. Ausschüttung.
        '''</summary>
        Friend ReadOnly Property DE73369821() As String
            Get
                Return ResourceManager.GetString("DE73369821", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 4.1.35	Jahr der 1. Ausschüttung.
        '''</summary>
        Friend ReadOnly Property DE73369823() As String
            Get
                Return ResourceManager.GetString("DE73369823", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 4.1.38	Datenergänzungen: Art der Datenergänzung.
        '''</summary>
        Friend ReadOnly Property DE73369826() As String
            Get
                Return ResourceManager.GetString("DE73369826", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 4.1.63	Steuerliche Grundlagen: Art der steuerlichen Grundlagen.
        '''</summary>
        Friend ReadOnly Property DE73369851() As String
            Get
                Return ResourceManager.GetString("DE73369851", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 4.1.66	Verfügungsfrist: Query-Kennzeichen.
        '''</summary>
        Friend ReadOnly Property DE73369854() As String
            Get
                Return ResourceManager.GetString("DE73369854", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 4.1.71	Steuerrechtlichen Ertragsausgleich.
        '''</summary>
        Friend ReadOnly Property DE73369859() As String
            Get
                Return ResourceManager.GetString("DE73369859", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 4.1.81	Besondere Anlageverhältnisse.
        '''</summary>
        Friend ReadOnly Property DE73369871() As String
            Get
                Return ResourceManager.GetString("DE73369871", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 4.1.98	Verschmelzung: Art des Finanzdatums.
        '''</summary>
        Friend ReadOnly Property DE73369902() As String
            Get
                Return ResourceManager.GetString("DE73369902", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 4.1.107	Bekanntmachungsart.
        '''</summary>
        Friend ReadOnly Property DE73369918() As String
            Get
                Return ResourceManager.GetString("DE73369918", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 4.1.110	Liquiditätsentlastung: Art der Liquiditätsentlastung.
        '''</summary>
        Friend ReadOnly Property DE73369920() As String
            Get
                Return ResourceManager.GetString("DE73369920", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 4.1.129	Anrechenbare Steuer bei der auszahlschlüssigen Ausschüttung.
        '''</summary>
        Friend ReadOnly Property DE73369933() As String
            Get
                Return ResourceManager.GetString("DE73369933", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 4.1.132	Berechnungsart.
        '''</summary>
        Friend ReadOnly Property DE73369936() As String
            Get
                Return ResourceManager.GetString("DE73369936", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 4.1.150	Betriebsvorrichtung.
        '''</summary>
        Friend ReadOnly Property DE73369954() As String
            Get
                Return ResourceManager.GetString("DE73369954", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 4.1.159	Währung: Art des Währungskurses.
        '''</summary>
        Friend ReadOnly Property DE73370008() As String
            Get
                Return ResourceManager.GetString("DE73370008", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 4.1.168	Anteilsklasse: kES-Kennzeichen.
        '''</summary>
        Friend ReadOnly Property DE73370024() As String
            Get
                Return ResourceManager.GetString("DE73370024", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 4.16.4	Ausschüttungsgleiche Erträge.
        '''</summary>
        Friend ReadOnly Property DE73380004() As String
            Get
                Return ResourceManager.GetString("DE73380004", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 4.17.0	Privatvermögensdaten.
        '''</summary>
        Friend ReadOnly Property DE73390000() As String
            Get
                Return ResourceManager.GetString("DE73390000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 4.18.0	Beteiligungsertragsverteilung.
        '''</summary>
        Friend ReadOnly Property DE73392000() As String
            Get
                Return ResourceManager.GetString("DE73392000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 4.19.20	Prospekt- und Berichtsinformation: Art der Adressierung.
        '''</summary>
        Friend ReadOnly Property DE73420071() As String
            Get
                Return ResourceManager.GetString("DE73420071", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 4.19.23	Prospekt- und Berichtsinformation: Art des Prospektes/Berichtes.
        '''</summary>
        Friend ReadOnly Property DE73421478() As String
            Get
                Return ResourceManager.GetString("DE73421478", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 4.20.0	Kostensatz.
        '''</summary>
        Friend ReadOnly Property DE73440048() As String
            Get
                Return ResourceManager.GetString("DE73440048", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property DE73450000() As String
            Get
                Return ResourceManager.GetString("DE73450000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 4.22.1	Vom Anleger bezahlte Portokosten.
        '''</summary>
        Friend ReadOnly Property DE73451450() As String
            Get
                Return ResourceManager.GetString("DE73451450", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 4.23.0	Fortsetzungssatz.
        '''</summary>
        Friend ReadOnly Property DE73460046() As String
            Get
                Return ResourceManager.GetString("DE73460046", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 4.25.11	Bezug von Anteilen: Art der Steuerdaten.
        '''</summary>
        Friend ReadOnly Property DE73480013() As String
            Get
                Return ResourceManager.GetString("DE73480013", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 5.1.2	Quellkomponente: Art der Quellkomponente.
        '''</summary>
        Friend ReadOnly Property DE74020074() As String
            Get
                Return ResourceManager.GetString("DE74020074", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 5.1.6	Quellkomponente: Komponentbezogene Prozentangaben.
        '''</summary>
        Friend ReadOnly Property DE74020100() As String
            Get
                Return ResourceManager.GetString("DE74020100", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 5.1.7	Quellkomponente: Komponentbezogener Bewertungszeitraum.
        '''</summary>
        Friend ReadOnly Property DE74020150() As String
            Get
                Return ResourceManager.GetString("DE74020150", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 5.2.10	Einzelposition: Art der Steuerdatenerfassung.
        '''</summary>
        Friend ReadOnly Property DE74040082() As String
            Get
                Return ResourceManager.GetString("DE74040082", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 5.3.0	Einzelpositionen.
        '''</summary>
        Friend ReadOnly Property DE74050000() As String
            Get
                Return ResourceManager.GetString("DE74050000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 5.3.15	Einzelpositionen: Vorgangsart.
        '''</summary>
        Friend ReadOnly Property DE74051230() As String
            Get
                Return ResourceManager.GetString("DE74051230", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 5.6.1	Einzelposition: DE-Version.
        '''</summary>
        Friend ReadOnly Property DE74061101() As String
            Get
                Return ResourceManager.GetString("DE74061101", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 5.6.22	Einzelposition: Art der ausgeschütteten Komponenten.
        '''</summary>
        Friend ReadOnly Property DE74061564() As String
            Get
                Return ResourceManager.GetString("DE74061564", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 5.6.38	Einzelposition: Art der steuerfreien Teile des pauschalbesteuerten Gewinns.
        '''</summary>
        Friend ReadOnly Property DE74061670() As String
            Get
                Return ResourceManager.GetString("DE74061670", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 5.6.101	Transaktionsdaten Rücknahmeorder: Kennzeichen bzgl. der Lieferung.
        '''</summary>
        Friend ReadOnly Property DE74061813() As String
            Get
                Return ResourceManager.GetString("DE74061813", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 5.6.102	Transaktionsdaten Rücknahmeorder: Art der Angabe bzgl. Depotbank.
        '''</summary>
        Friend ReadOnly Property DE74061814() As String
            Get
                Return ResourceManager.GetString("DE74061814", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 5.6.131	Einzelposition: Art der steuerrechtlichen Wertgrundlage.
        '''</summary>
        Friend ReadOnly Property DE74062490() As String
            Get
                Return ResourceManager.GetString("DE74062490", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 5.6.187	Einzelposition: Vorzeichen.
        '''</summary>
        Friend ReadOnly Property DE74062786() As String
            Get
                Return ResourceManager.GetString("DE74062786", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 5.6.191	Einzelposition: Art des Einlösungszeitpunktes.
        '''</summary>
        Friend ReadOnly Property DE74064593() As String
            Get
                Return ResourceManager.GetString("DE74064593", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 5.6.197	Fremdwährung: Art des Kurses.
        '''</summary>
        Friend ReadOnly Property DE74065782() As String
            Get
                Return ResourceManager.GetString("DE74065782", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 5.6.205	Historische Preise: Art des historischen Kurses.
        '''</summary>
        Friend ReadOnly Property DE74066749() As String
            Get
                Return ResourceManager.GetString("DE74066749", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 5.6.206	Historische Preise: Kurse.
        '''</summary>
        Friend ReadOnly Property DE74067000() As String
            Get
                Return ResourceManager.GetString("DE74067000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 5.7.68	Erträge und sonstige Beträge: Steuerbefreiung nach § 23 KStG im Zusammenhang mit Ausschüttungen.
        '''</summary>
        Friend ReadOnly Property DE74069744() As String
            Get
                Return ResourceManager.GetString("DE74069744", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 5.7.76	Beträge mit zwei Dezimalstellen: Art der zusätzlichen Beträge.
        '''</summary>
        Friend ReadOnly Property DE74069752() As String
            Get
                Return ResourceManager.GetString("DE74069752", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 5.7.82	Familienfremd gewährte Darlehen: Steuerbefreiung nach § 16 Abs. 3 Satz 5 InvStG.
        '''</summary>
        Friend ReadOnly Property DE74069758() As String
            Get
                Return ResourceManager.GetString("DE74069758", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 5.7.88	Prozentsätze mit zwei Dezimalstellen: Art der zusätzlichen Prozentsätze.
        '''</summary>
        Friend ReadOnly Property DE74069768() As String
            Get
                Return ResourceManager.GetString("DE74069768", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 5.8.0	Datenergänzung zu einzelnen Vorgängen.
        '''</summary>
        Friend ReadOnly Property DE74090000() As String
            Get
                Return ResourceManager.GetString("DE74090000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 5.9.13	Fonds Partial Updates.
        '''</summary>
        Friend ReadOnly Property DE74120071() As String
            Get
                Return ResourceManager.GetString("DE74120071", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 5.10.0	Partial Updates Fondsbezeichnung.
        '''</summary>
        Friend ReadOnly Property DE74131000() As String
            Get
                Return ResourceManager.GetString("DE74131000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 5.11.10	Fondsbezogene Prospekt und Berichtsinformation: Art der Adressierung.
        '''</summary>
        Friend ReadOnly Property DE74140048() As String
            Get
                Return ResourceManager.GetString("DE74140048", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property DE74150000() As String
            Get
                Return ResourceManager.GetString("DE74150000", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 5.12.1	Ausgabeaufschlagssätze in % mit zwei Dezimalstellen.
        '''</summary>
        Friend ReadOnly Property DE74151450() As String
            Get
                Return ResourceManager.GetString("DE74151450", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 5.13.15	Sammler: Art der steuerlichen Behandlung.
        '''</summary>
        Friend ReadOnly Property DE74160025() As String
            Get
                Return ResourceManager.GetString("DE74160025", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 5.13.20	Sammler: Transaktionsart.
        '''</summary>
        Friend ReadOnly Property DE74161608() As String
            Get
                Return ResourceManager.GetString("DE74161608", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 5.13.44	steuerliche Behandlung: Datum.
        '''</summary>
        Friend ReadOnly Property DE74164149() As String
            Get
                Return ResourceManager.GetString("DE74164149", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 5.13.51	steuerliche Behandlung: Art der steuerlichen Behandlung nach § 9a AuStG.
        '''</summary>
        Friend ReadOnly Property DE74165013() As String
            Get
                Return ResourceManager.GetString("DE74165013", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 5.14.1	Anrechenbare ausl. Quellensteuer: Anrechnungsfähiger Prozentsatz.
        '''</summary>
        Friend ReadOnly Property DE74180009() As String
            Get
                Return ResourceManager.GetString("DE74180009", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 5.15.0	Ausgabe- und Rücknahmekurse.
        '''</summary>
        Friend ReadOnly Property DE74190000() As String
            Get
                Return ResourceManager.GetString("DE74190000", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
