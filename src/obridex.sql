-- Template of the program's database (obridex.mdb, an SQLite file here): the build writes it to
-- modelli/obridex.mdb beside the exe, and obridex_Load copies it to c:\gestionecolf\obridex.mdb
-- when that file is missing. Types as the ADODB stand-in reads them: BIT = yes/no (Boolean),
-- INTEGER = Long, SINGLE/DOUBLE = numbers, DATETIME/date = dates ('yyyy-MM-dd HH:mm:ss'), TEXT(n)/MEMO = text.

CREATE TABLE Datoredilavoro (
 dl_id INTEGER PRIMARY KEY AUTOINCREMENT, cognome TEXT(50) DEFAULT '', nome TEXT(100) DEFAULT '',
 indirizzo TEXT(100) DEFAULT '', città TEXT(40) DEFAULT '', provincia TEXT(2) DEFAULT '', cap TEXT(10) DEFAULT '',
 stato TEXT(50) DEFAULT '', tel_casa TEXT(20) DEFAULT '', tel_uff TEXT(20) DEFAULT '', tel_cell TEXT(20) DEFAULT '',
 email TEXT(50) DEFAULT '', fax TEXT(20) DEFAULT '', natoil DATETIME, natoa TEXT(40), nato_provincia TEXT(2),
 nato_stato TEXT(50), codfisc TEXT(16) DEFAULT '', PATRONO TEXT(5), SESSO TEXT(1), COGNOME_nubile TEXT(50),
 professione TEXT(50), denominazione TEXT(50), tipo_documento TEXT(50), rilasciato_documento TEXT(50),
 numero_documento TEXT(50), scadenza_documento DATETIME, indirizzo_bollettini TEXT(100), c_o TEXT(150),
 città_bollettini TEXT(40), provincia_bollettini TEXT(2), cap_bollettini TEXT(10), tel_casa_bollettini TEXT(20),
 tel_cell_bollettini TEXT(20), fax_bollettini TEXT(20), persona_fisica BIT NOT NULL DEFAULT 1,
 num_civico TEXT(50), num_civico_lettera TEXT(1), istat TEXT(10));

CREATE TABLE lavoratore (
 l_id INTEGER PRIMARY KEY AUTOINCREMENT, dl_id INTEGER, COGNOME TEXT(50) DEFAULT '', NOME TEXT(100) DEFAULT '',
 indirizzo TEXT(100) DEFAULT '', città TEXT(40) DEFAULT '', provincia TEXT(2) DEFAULT '', cap TEXT(10) DEFAULT '',
 stato TEXT(50) DEFAULT '', tel_casa TEXT(20) DEFAULT '', tel_uff TEXT(20) DEFAULT '', tel_cell TEXT(20) DEFAULT '',
 email TEXT(50) DEFAULT '', FAX TEXT(20) DEFAULT '', natoil DATETIME, natoa TEXT(40), nato_provincia TEXT(2),
 nato_stato TEXT(50), codfisc TEXT(16) DEFAULT '', PATRONO TEXT(5), SESSO TEXT(1), COGNOME_nubile TEXT(50),
 professione TEXT(50), tipo_documento TEXT(50), rilasciato_documento TEXT(50), numero_documento TEXT(50),
 scadenza_documento DATETIME, rilasciato_PERMESSO TEXT(50), numero_PERMESSO TEXT(50), scadenza_PERMESSO DATETIME,
 indirizzo_lavoro TEXT(100), città_lavoro TEXT(40), provincia_lavoro TEXT(2), cap_lavoro TEXT(10),
 tel_casa_lavoro TEXT(20), tel_cell_lavoro TEXT(20), fax_lavoro TEXT(20),
 ASSICURATO_INPS BIT NOT NULL DEFAULT 0, EMERSIONE BIT NOT NULL DEFAULT 0, PENSIONE BIT NOT NULL DEFAULT 0,
 codice_inps TEXT(15), num_civico TEXT(50), num_civico_lettera TEXT(1), tfr_totale_conferito_a_fondo DOUBLE DEFAULT 0,
 COLF_ BIT NOT NULL DEFAULT 0, CALC_RETR_ORA BIT NOT NULL DEFAULT 0, CALC_FERIE_ORA BIT NOT NULL DEFAULT 0,
 istat TEXT(10), asl TEXT(10), assunto_il DATETIME, licenziato_il DATETIME,
 colazione DOUBLE DEFAULT 0, pranzo DOUBLE DEFAULT 0, cena DOUBLE DEFAULT 0, alloggio DOUBLE DEFAULT 0,
 lun DOUBLE NOT NULL DEFAULT 0, mar DOUBLE NOT NULL DEFAULT 0, mer DOUBLE NOT NULL DEFAULT 0, gio DOUBLE NOT NULL DEFAULT 0,
 ven DOUBLE NOT NULL DEFAULT 0, sab DOUBLE NOT NULL DEFAULT 0, dom DOUBLE NOT NULL DEFAULT 0,
 retribuzione_oraria DOUBLE DEFAULT 0, retribuzione_lorda DOUBLE DEFAULT 0, tfr DOUBLE NOT NULL DEFAULT 0,
 tfr_rivalutazione DOUBLE DEFAULT 0, num_scatti INTEGER NOT NULL DEFAULT 0, NON_autorizza_rivaluta_scatti INTEGER,
 bonus_scatti DOUBLE DEFAULT 0, data_ultimo_scatto DATETIME, ultimo_mese_calcolato DATETIME,
 ferie_residue_anno_precedente DOUBLE DEFAULT 0, ferie_godute DOUBLE DEFAULT 0, ferie_maturate DOUBLE DEFAULT 0,
 assegni_famigliari BIT NOT NULL DEFAULT 0, tfr_anticipato DOUBLE DEFAULT 0, tfr2000 DOUBLE DEFAULT 0,
 tfr_anticipato2000 DOUBLE DEFAULT 0, tfr_rivalutazione2000 DOUBLE DEFAULT 0, MESI_X_TREDICESIMA DOUBLE DEFAULT 0,
 STAMPA_TFR BIT NOT NULL DEFAULT 0, STAMPA_FERIE BIT NOT NULL DEFAULT 0, cassa_colf INTEGER DEFAULT 0,
 malattia DOUBLE DEFAULT 0, infortunio DOUBLE DEFAULT 0, GG_malattia_anno DOUBLE DEFAULT 0, tredicesima_stampata DOUBLE DEFAULT 0,
 conguaglio_dat DOUBLE DEFAULT 0, conguaglio_lav DOUBLE DEFAULT 0, ore_eff_u_sett DOUBLE DEFAULT 0,
 lavoro_tempo_determinato BIT NOT NULL DEFAULT 0, anticipa_tfr BIT NOT NULL DEFAULT 0, anticipa_13a BIT NOT NULL DEFAULT 0,
 giorni_preavviso DOUBLE DEFAULT 0, conferisci_tfr_a_fondo BIT NOT NULL DEFAULT 0, c_o TEXT(255),
 non_stampa_presenze BIT NOT NULL DEFAULT 0, pagabase DOUBLE DEFAULT 0, indennita DOUBLE DEFAULT 0,
 superminimo DOUBLE DEFAULT 0, premio DOUBLE DEFAULT 0, varie DOUBLE DEFAULT 0, cod_contratto TEXT(50), cod_LIVELLO INTEGER,
 indirizzo_domicilio TEXT(100), città_domicilio TEXT(40), provincia_domicilio TEXT(2), cap_domicilio TEXT(10),
 num_civico_domicilio TEXT(50), num_civico_lettera_domicilio TEXT(1), super_minimo_NON_assorbibile SINGLE DEFAULT 0,
 indennità_art34 SINGLE DEFAULT 0, indennita_art34_3 INTEGER DEFAULT 0, indennita_art34_4 INTEGER DEFAULT 0,
 indennita_art34_7 INTEGER DEFAULT 0, qualifica TEXT(100), GG_congedo_violenza SINGLE DEFAULT 0,
 GG_congedo_violenza_MESE SINGLE DEFAULT 0, Arrotonda_netto_a SINGLE DEFAULT 0, contributi_lavoratore_al_50 INTEGER DEFAULT 0,
 arrotonda_netto_contributi_lavoratore INTEGER DEFAULT 0, trattenuta_del_quinto SINGLE DEFAULT 0,
 valore_trattenuta_del_quinto SINGLE DEFAULT 0, varie_esenti_su_tredicesima SINGLE DEFAULT 0,
 valore_trattenuta_del_quinto_su_tredicesima SINGLE DEFAULT 0);

CREATE TABLE fogli_presenza (
 l_id INTEGER, mese DATETIME, TFR DOUBLE NOT NULL DEFAULT 0, TFR_mese DOUBLE NOT NULL DEFAULT 0,
 TFR_anticipato DOUBLE NOT NULL DEFAULT 0, TFR_anticipato_mese DOUBLE NOT NULL DEFAULT 0,
 TFR_RIVALUTAZIONE DOUBLE NOT NULL DEFAULT 0, tfr_mese_conferito_a_fondo DOUBLE, tfr_totale_conferito_a_fondo DOUBLE DEFAULT 0,
 tfr2000 DOUBLE DEFAULT 0, tfr_anticipato2000 DOUBLE DEFAULT 0, tfr_rivalutazione2000 DOUBLE DEFAULT 0,
 retribuzione_lorda DOUBLE DEFAULT 0, pagabase DOUBLE DEFAULT 0, superminimo DOUBLE DEFAULT 0, premio DOUBLE DEFAULT 0,
 varie DOUBLE DEFAULT 0, indennita DOUBLE DEFAULT 0, CALC_RETR_ORA BIT NOT NULL DEFAULT 0, MESI_X_TREDICESIMA DOUBLE DEFAULT 0,
 cassa_colf INTEGER DEFAULT 0, testtttt INTEGER DEFAULT 0, super_minimo_NON_assorbibile SINGLE DEFAULT 0,
 indennità_art34 SINGLE DEFAULT 0, indennita_art34_3 INTEGER DEFAULT 0, indennita_art34_4 INTEGER DEFAULT 0,
 indennita_art34_7 INTEGER DEFAULT 0, qualifica TEXT(100), GG_congedo_violenza SINGLE DEFAULT 0,
 GG_congedo_violenza_MESE SINGLE DEFAULT 0, includi_mese_x_tfr INTEGER, includi_mese_in_calcolo_competenze INTEGER,
 rispondi_a_domanda_se_spalmare_ferie INTEGER, Arrotonda_netto_a SINGLE DEFAULT 0, contributi_lavoratore_al_50 INTEGER DEFAULT 0,
 arrotonda_netto_contributi_lavoratore INTEGER DEFAULT 0, trattenuta_del_quinto SINGLE DEFAULT 0,
 valore_trattenuta_del_quinto SINGLE DEFAULT 0, varie_esenti_su_tredicesima SINGLE DEFAULT 0,
 valore_trattenuta_del_quinto_su_tredicesima SINGLE DEFAULT 0,
 ultimo_mese_calcolato DATETIME, retribuzione_oraria DOUBLE DEFAULT 0, cod_contratto TEXT(50), cod_LIVELLO INTEGER,
 num_scatti INTEGER DEFAULT 0, bonus_scatti DOUBLE DEFAULT 0, ferie_residue_anno_precedente DOUBLE DEFAULT 0,
 ferie_godute DOUBLE DEFAULT 0, ferie_maturate DOUBLE DEFAULT 0, malattia DOUBLE DEFAULT 0, infortunio DOUBLE DEFAULT 0,
 GG_malattia_anno DOUBLE DEFAULT 0, tredicesima_stampata DOUBLE DEFAULT 0, conguaglio_dat DOUBLE DEFAULT 0,
 conguaglio_lav DOUBLE DEFAULT 0, ore_eff_u_sett DOUBLE DEFAULT 0,
 tot_ore_mese DOUBLE DEFAULT 0, tot_giorni_mese DOUBLE DEFAULT 0, festivita DOUBLE DEFAULT 0, retr_lorda DOUBLE DEFAULT 0,
 ritenute DOUBLE DEFAULT 0, ritenute_dat DOUBLE DEFAULT 0, retr_netta DOUBLE DEFAULT 0, nuovo_netto DOUBLE DEFAULT 0,
 tredicesima DOUBLE DEFAULT 0, ferie_mat DOUBLE DEFAULT 0, ferie_god DOUBLE DEFAULT 0, conguaglio_mese_dat DOUBLE DEFAULT 0,
 conguaglio_mese_lav DOUBLE DEFAULT 0, varie_esenticontributi DOUBLE DEFAULT 0, descr_varie_esenticontributi TEXT(255),
 UNIQUE (l_id, mese));

CREATE TABLE fogli_presenza_dettagli (l_id INTEGER, MESE DATETIME, anno INTEGER, cod_causale TEXT(5),
 G1 DOUBLE NOT NULL DEFAULT 0, G2 DOUBLE NOT NULL DEFAULT 0, G3 DOUBLE NOT NULL DEFAULT 0, G4 DOUBLE NOT NULL DEFAULT 0,
 G5 DOUBLE NOT NULL DEFAULT 0, G6 DOUBLE NOT NULL DEFAULT 0, G7 DOUBLE NOT NULL DEFAULT 0, G8 DOUBLE NOT NULL DEFAULT 0,
 G9 DOUBLE NOT NULL DEFAULT 0, G10 DOUBLE NOT NULL DEFAULT 0, G11 DOUBLE NOT NULL DEFAULT 0, G12 DOUBLE NOT NULL DEFAULT 0,
 G13 DOUBLE NOT NULL DEFAULT 0, G14 DOUBLE NOT NULL DEFAULT 0, G15 DOUBLE NOT NULL DEFAULT 0, G16 DOUBLE NOT NULL DEFAULT 0,
 G17 DOUBLE NOT NULL DEFAULT 0, G18 DOUBLE NOT NULL DEFAULT 0, G19 DOUBLE NOT NULL DEFAULT 0, G20 DOUBLE NOT NULL DEFAULT 0,
 G21 DOUBLE NOT NULL DEFAULT 0, G22 DOUBLE NOT NULL DEFAULT 0, G23 DOUBLE NOT NULL DEFAULT 0, G24 DOUBLE NOT NULL DEFAULT 0,
 G25 DOUBLE NOT NULL DEFAULT 0, G26 DOUBLE NOT NULL DEFAULT 0, G27 DOUBLE NOT NULL DEFAULT 0, G28 DOUBLE NOT NULL DEFAULT 0,
 G29 DOUBLE NOT NULL DEFAULT 0, G30 DOUBLE NOT NULL DEFAULT 0, G31 DOUBLE NOT NULL DEFAULT 0,
 COL1 INTEGER NOT NULL DEFAULT 16777215, COL2 INTEGER NOT NULL DEFAULT 16777215, COL3 INTEGER NOT NULL DEFAULT 16777215,
 COL4 INTEGER NOT NULL DEFAULT 16777215, COL5 INTEGER NOT NULL DEFAULT 16777215, COL6 INTEGER NOT NULL DEFAULT 16777215,
 COL7 INTEGER NOT NULL DEFAULT 16777215, COL8 INTEGER NOT NULL DEFAULT 16777215, COL9 INTEGER NOT NULL DEFAULT 16777215,
 COL10 INTEGER NOT NULL DEFAULT 16777215, COL11 INTEGER NOT NULL DEFAULT 16777215, COL12 INTEGER NOT NULL DEFAULT 16777215,
 COL13 INTEGER NOT NULL DEFAULT 16777215, COL14 INTEGER NOT NULL DEFAULT 16777215, COL15 INTEGER NOT NULL DEFAULT 16777215,
 COL16 INTEGER NOT NULL DEFAULT 16777215, COL17 INTEGER NOT NULL DEFAULT 16777215, COL18 INTEGER NOT NULL DEFAULT 16777215,
 COL19 INTEGER NOT NULL DEFAULT 16777215, COL20 INTEGER NOT NULL DEFAULT 16777215, COL21 INTEGER NOT NULL DEFAULT 16777215,
 COL22 INTEGER NOT NULL DEFAULT 16777215, COL23 INTEGER NOT NULL DEFAULT 16777215, COL24 INTEGER NOT NULL DEFAULT 16777215,
 COL25 INTEGER NOT NULL DEFAULT 16777215, COL26 INTEGER NOT NULL DEFAULT 16777215, COL27 INTEGER NOT NULL DEFAULT 16777215,
 COL28 INTEGER NOT NULL DEFAULT 16777215, COL29 INTEGER NOT NULL DEFAULT 16777215, COL30 INTEGER NOT NULL DEFAULT 16777215,
 COL31 INTEGER NOT NULL DEFAULT 16777215, UNIQUE (l_id, MESE, cod_causale));

CREATE TABLE contributi_trimestrali (l_id INTEGER, anno INTEGER, mese INTEGER,
 TRIMS1 INTEGER, TRIMS2 INTEGER, TRIMS3 INTEGER, TRIMS4 INTEGER, TRIMS5 INTEGER, TRIMS6 INTEGER,
 S1 DOUBLE DEFAULT 0, S2 DOUBLE DEFAULT 0, S3 DOUBLE DEFAULT 0, S4 DOUBLE DEFAULT 0, S5 DOUBLE DEFAULT 0, S6 DOUBLE DEFAULT 0,
 lav1_caf DOUBLE DEFAULT 0, dat1_caf DOUBLE DEFAULT 0,
 C1 DOUBLE DEFAULT 0, C2 DOUBLE DEFAULT 0, C3 DOUBLE DEFAULT 0, C4 DOUBLE DEFAULT 0, C5 DOUBLE DEFAULT 0, C6 DOUBLE DEFAULT 0,
 L1 DOUBLE DEFAULT 0, L2 DOUBLE DEFAULT 0, L3 DOUBLE DEFAULT 0, L4 DOUBLE DEFAULT 0, L5 DOUBLE DEFAULT 0, L6 DOUBLE DEFAULT 0);

CREATE TABLE cod_contratti (cod_contratto TEXT(50), contratto TEXT(100), ore_max_sett INTEGER NOT NULL DEFAULT 40);
INSERT INTO cod_contratti VALUES ('1', 'Lavoratori conviventi', 54);
INSERT INTO cod_contratti VALUES ('2', 'Lavoratori conviventi a tempo parziale', 30);
INSERT INTO cod_contratti VALUES ('3', 'Lavoratori non conviventi', 40);
INSERT INTO cod_contratti VALUES ('4', 'assistenza notturna (dalle 20.00 alle 8.00)', 40);
INSERT INTO cod_contratti VALUES ('5', 'presenza notturna (dalle 21.00 alle 8.00)', 40);

CREATE TABLE cod_livelli (COD_CONTRATTO TEXT(50), COD_LIVELLO INTEGER, LIVELLO TEXT(50), RETRIBUZIONE_MENSILE SINGLE,
 RETRIBUZIONE_ORARIA SINGLE, start_date date, end_date date, indennità_colazione SINGLE, indennità_pranzo SINGLE,
 indennità_cena SINGLE, indennità_alloggio SINGLE, indennità_art34_c3 SINGLE, indennità_art34_c4 SINGLE, indennità_art34_c7 SINGLE);
INSERT INTO cod_livelli VALUES
 ('1', 11, 'A', 686.35, 0, '2000-01-01 00:00:00', '2099-12-31 00:00:00', 0, 2.08, 2.08, 1.80, 0, 0, 0),
 ('1', 12, 'A super', 811.15, 0, '2000-01-01 00:00:00', '2099-12-31 00:00:00', 0, 2.08, 2.08, 1.80, 0, 0, 0),
 ('1', 13, 'B', 873.56, 0, '2000-01-01 00:00:00', '2099-12-31 00:00:00', 0, 2.08, 2.08, 1.80, 0, 0, 0),
 ('1', 14, 'B super', 935.96, 0, '2000-01-01 00:00:00', '2099-12-31 00:00:00', 0, 2.08, 2.08, 1.80, 0, 0, 0),
 ('1', 15, 'C', 998.36, 0, '2000-01-01 00:00:00', '2099-12-31 00:00:00', 0, 2.08, 2.08, 1.80, 0, 0, 0),
 ('1', 16, 'C super', 1060.77, 0, '2000-01-01 00:00:00', '2099-12-31 00:00:00', 0, 2.08, 2.08, 1.80, 0, 0, 0),
 ('1', 17, 'D', 1248.00, 0, '2000-01-01 00:00:00', '2099-12-31 00:00:00', 0, 2.08, 2.08, 1.80, 0, 0, 0),
 ('1', 18, 'D super', 1310.39, 0, '2000-01-01 00:00:00', '2099-12-31 00:00:00', 0, 2.08, 2.08, 1.80, 0, 0, 0),
 ('2', 23, 'B', 624.01, 0, '2000-01-01 00:00:00', '2099-12-31 00:00:00', 0, 2.08, 2.08, 1.80, 0, 0, 0),
 ('2', 24, 'B super', 655.21, 0, '2000-01-01 00:00:00', '2099-12-31 00:00:00', 0, 2.08, 2.08, 1.80, 0, 0, 0),
 ('2', 25, 'C', 686.41, 0, '2000-01-01 00:00:00', '2099-12-31 00:00:00', 0, 2.08, 2.08, 1.80, 0, 0, 0),
 ('3', 33, 'A', 0, 4.99, '2000-01-01 00:00:00', '2099-12-31 00:00:00', 0, 0, 0, 0, 0, 0, 0),
 ('3', 34, 'A super', 0, 5.89, '2000-01-01 00:00:00', '2099-12-31 00:00:00', 0, 0, 0, 0, 0, 0, 0),
 ('3', 35, 'B', 0, 6.24, '2000-01-01 00:00:00', '2099-12-31 00:00:00', 0, 0, 0, 0, 0, 0, 0),
 ('3', 36, 'B super', 0, 6.61, '2000-01-01 00:00:00', '2099-12-31 00:00:00', 0, 0, 0, 0, 0, 0, 0),
 ('3', 37, 'C', 0, 6.99, '2000-01-01 00:00:00', '2099-12-31 00:00:00', 0, 0, 0, 0, 0, 0, 0),
 ('3', 38, 'C super', 0, 7.38, '2000-01-01 00:00:00', '2099-12-31 00:00:00', 0, 0, 0, 0, 0, 0, 0),
 ('3', 39, 'D', 0, 8.49, '2000-01-01 00:00:00', '2099-12-31 00:00:00', 0, 0, 0, 0, 0, 0, 0),
 ('3', 40, 'D super', 0, 8.86, '2000-01-01 00:00:00', '2099-12-31 00:00:00', 0, 0, 0, 0, 0, 0, 0),
 ('4', 41, 'B super', 1076.35, 0, '2000-01-01 00:00:00', '2099-12-31 00:00:00', 0, 2.08, 2.08, 1.80, 0, 0, 0),
 ('4', 42, 'C super', 1219.88, 0, '2000-01-01 00:00:00', '2099-12-31 00:00:00', 0, 2.08, 2.08, 1.80, 0, 0, 0),
 ('4', 43, 'D super', 1506.88, 0, '2000-01-01 00:00:00', '2099-12-31 00:00:00', 0, 2.08, 2.08, 1.80, 0, 0, 0),
 ('5', 49, 'unico', 706.25, 0, '2000-01-01 00:00:00', '2099-12-31 00:00:00', 0, 2.08, 2.08, 1.80, 0, 0, 0);

CREATE TABLE COD_comuni_istat (comune TEXT(60), provincia TEXT(2), codice_istat TEXT(10) PRIMARY KEY);
INSERT INTO COD_comuni_istat VALUES ('BOLOGNA', 'BO', '037006'), ('FIRENZE', 'FI', '048017'), ('MILANO', 'MI', '015146'),
 ('NAPOLI', 'NA', '063049'), ('ROMA', 'RM', '058091'), ('TORINO', 'TO', '001272');

CREATE TABLE COD_ASL (comune TEXT(60), provincia TEXT(2), codice_ASL TEXT(10));
INSERT INTO COD_ASL VALUES ('BOLOGNA', 'BO', '080105'), ('FIRENZE', 'FI', '090201'), ('MILANO', 'MI', '030321'),
 ('NAPOLI', 'NA', '150204'), ('ROMA', 'RM', '120201'), ('TORINO', 'TO', '010301');

CREATE TABLE CAUSALI_ORARIE (cod_causale TEXT(5) UNIQUE, descrizione TEXT(100) NOT NULL, DISPLAY INTEGER,
 calcoloagiorno INTEGER DEFAULT 0, calcoloaore INTEGER DEFAULT 0, moltiplicatore DOUBLE DEFAULT 0,
 indennita BIT NOT NULL DEFAULT 0, primi3gg DOUBLE DEFAULT 0, giornioltre3 DOUBLE DEFAULT 0);
INSERT INTO CAUSALI_ORARIE VALUES
 ('A', 'assenza', 1, 1, 0, 0, 0, 0, 0),
 ('CM', 'congedo matrimoniale', 2, 1, 0, 1, 1, 0, 0),
 ('F', 'ferie', 3, 1, 0, 1, 1, 0, 0),
 ('G', 'maternità', 4, 1, 0, 0, 0, 0, 0),
 ('I', 'infortunio', 5, 1, 0, 1, 1, 1, 0),
 ('M', 'malattia', 6, 1, 0, 1, 1, 0.5, 1),
 ('MR', 'malattia con ricovero', 7, 1, 0, 1, 1, 0.5, 1),
 ('SM', 'servizio militare', 8, 1, 0, 0, 0, 0, 0),
 ('P', 'permesso non retribuito', 9, 0, 1, 0, 0, 0, 0),
 ('PR', 'permesso retribuito', 10, 0, 1, 1, 1, 0, 0),
 ('S', 'straordinario', 11, 0, 1, 1.25, 0, 0, 0),
 ('SN', 'straordinario notturno', 12, 0, 1, 1.5, 0, 0, 0),
 ('SF', 'straordinario festivo', 13, 0, 1, 1.6, 0, 0, 0),
 ('IN', 'indennità lav.notturno', 14, 0, 1, 0.2, 0, 0, 0),
 ('LS', 'max 4 ore supp.', 15, 0, 1, 1, 0, 0, 0),
 ('SR', 'straord. in giorno di riposo', 16, 0, 1, 1.6, 0, 0, 0),
 ('CV', 'congedo per vittime di violenza', 18, 0, 1, 0, 0, 0, 0),
 ('ON', 'prest. in pres. notturna (dalle 21 alle 8)', 19, 0, 1, 1, 0, 0, 0),
 ('IR', 'infortunio con ricovero o a domicilio', 20, 1, 0, 1, 0, 1, 0);

-- INPS contributions of domestic work by year: for bands 1-3 the effective hourly pay up to which
-- they apply (band 3 has no limit), band 4 the rate of more than 24 hours a week; the hourly
-- contribution and the worker's part of it.
CREATE TABLE FASCE_CONTRIBUTIVE (anno INTEGER, fascia INTEGER, retribuzione_fino_a DOUBLE, contributo DOUBLE, quota_lavoratore DOUBLE);
INSERT INTO FASCE_CONTRIBUTIVE VALUES
 (2022, 1, 8.25, 1.47, 0.37), (2022, 2, 10.05, 1.66, 0.42), (2022, 3, 0, 2.02, 0.51), (2022, 4, 0, 1.07, 0.27),
 (2023, 1, 9.04, 1.56, 0.39), (2023, 2, 11.01, 1.76, 0.44), (2023, 3, 0, 2.15, 0.54), (2023, 4, 0, 1.14, 0.29),
 (2024, 1, 9.40, 1.62, 0.41), (2024, 2, 11.44, 1.83, 0.46), (2024, 3, 0, 2.23, 0.56), (2024, 4, 0, 1.18, 0.30),
 (2025, 1, 9.61, 1.66, 0.42), (2025, 2, 11.70, 1.87, 0.47), (2025, 3, 0, 2.28, 0.57), (2025, 4, 0, 1.21, 0.30);

CREATE TABLE tabella_rivalutazioni_istat (anno_rivalutazione INTEGER, mese_rivalutazione INTEGER, rivalutazione_ISTAT DOUBLE,
 PRIMARY KEY (anno_rivalutazione, mese_rivalutazione));

CREATE TABLE CONFIG_INI (archive_dir TEXT(255));
INSERT INTO CONFIG_INI VALUES ('c:\gestionecolf\archivio\');

CREATE TABLE TABLE_MEMO (cod_datore INTEGER, cod_lavoratore INTEGER, inprimopiano INTEGER, TESTO MEMO);
