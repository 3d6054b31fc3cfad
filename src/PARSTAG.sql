-- Formati di stampa (PARSTAG) e operatori abilitati per formato (PARSTACC).

CREATE TABLE parstag (
  codditt varchar(12) NOT NULL,
  pz_codform integer NOT NULL,
  pz_nomrpt varchar(12) NOT NULL DEFAULT '',
  pz_titstam varchar(40) NOT NULL DEFAULT '',
  pz_sqlsql text NOT NULL DEFAULT '',
  pz_maintab varchar(15) NOT NULL DEFAULT '',
  pz_xlsfile varchar(255) NOT NULL DEFAULT '',
  pz_xlsfoglio varchar(255) NOT NULL DEFAULT '',
  pz_stroprel varchar(255) NOT NULL DEFAULT '',
  pz_stroprel2 varchar(255) NOT NULL DEFAULT '',
  pz_column1 varchar(30) NOT NULL DEFAULT '',
  pz_descam1 varchar(40) NOT NULL DEFAULT '',
  pz_tipo1 integer NOT NULL DEFAULT 0,
  pz_op1 varchar(11) NOT NULL DEFAULT '',
  pz_val1 varchar(13) NOT NULL DEFAULT '',
  pz_column2 varchar(30) NOT NULL DEFAULT '',
  pz_descam2 varchar(40) NOT NULL DEFAULT '',
  pz_tipo2 integer NOT NULL DEFAULT 0,
  pz_op2 varchar(11) NOT NULL DEFAULT '',
  pz_val2 varchar(13) NOT NULL DEFAULT '',
  pz_column3 varchar(30) NOT NULL DEFAULT '',
  pz_descam3 varchar(40) NOT NULL DEFAULT '',
  pz_tipo3 integer NOT NULL DEFAULT 0,
  pz_op3 varchar(11) NOT NULL DEFAULT '',
  pz_val3 varchar(13) NOT NULL DEFAULT '',
  pz_column4 varchar(30) NOT NULL DEFAULT '',
  pz_descam4 varchar(40) NOT NULL DEFAULT '',
  pz_tipo4 integer NOT NULL DEFAULT 0,
  pz_op4 varchar(11) NOT NULL DEFAULT '',
  pz_val4 varchar(13) NOT NULL DEFAULT '',
  pz_column5 varchar(30) NOT NULL DEFAULT '',
  pz_descam5 varchar(40) NOT NULL DEFAULT '',
  pz_tipo5 integer NOT NULL DEFAULT 0,
  pz_op5 varchar(11) NOT NULL DEFAULT '',
  pz_val5 varchar(13) NOT NULL DEFAULT '',
  pz_column6 varchar(30) NOT NULL DEFAULT '',
  pz_descam6 varchar(40) NOT NULL DEFAULT '',
  pz_tipo6 integer NOT NULL DEFAULT 0,
  pz_op6 varchar(11) NOT NULL DEFAULT '',
  pz_val6 varchar(13) NOT NULL DEFAULT '',
  pz_column7 varchar(30) NOT NULL DEFAULT '',
  pz_descam7 varchar(40) NOT NULL DEFAULT '',
  pz_tipo7 integer NOT NULL DEFAULT 0,
  pz_op7 varchar(11) NOT NULL DEFAULT '',
  pz_val7 varchar(13) NOT NULL DEFAULT '',
  pz_column8 varchar(30) NOT NULL DEFAULT '',
  pz_descam8 varchar(40) NOT NULL DEFAULT '',
  pz_tipo8 integer NOT NULL DEFAULT 0,
  pz_op8 varchar(11) NOT NULL DEFAULT '',
  pz_val8 varchar(13) NOT NULL DEFAULT '',
  pz_column9 varchar(30) NOT NULL DEFAULT '',
  pz_descam9 varchar(40) NOT NULL DEFAULT '',
  pz_tipo9 integer NOT NULL DEFAULT 0,
  pz_op9 varchar(11) NOT NULL DEFAULT '',
  pz_val9 varchar(13) NOT NULL DEFAULT '',
  pz_column10 varchar(30) NOT NULL DEFAULT '',
  pz_descam10 varchar(40) NOT NULL DEFAULT '',
  pz_tipo10 integer NOT NULL DEFAULT 0,
  pz_op10 varchar(11) NOT NULL DEFAULT '',
  pz_val10 varchar(13) NOT NULL DEFAULT '',
  pz_column11 varchar(30) NOT NULL DEFAULT '',
  pz_descam11 varchar(40) NOT NULL DEFAULT '',
  pz_tipo11 integer NOT NULL DEFAULT 0,
  pz_op11 varchar(11) NOT NULL DEFAULT '',
  pz_val11 varchar(13) NOT NULL DEFAULT '',
  pz_column12 varchar(30) NOT NULL DEFAULT '',
  pz_descam12 varchar(40) NOT NULL DEFAULT '',
  pz_tipo12 integer NOT NULL DEFAULT 0,
  pz_op12 varchar(11) NOT NULL DEFAULT '',
  pz_val12 varchar(13) NOT NULL DEFAULT '',
  pz_column13 varchar(30) NOT NULL DEFAULT '',
  pz_descam13 varchar(40) NOT NULL DEFAULT '',
  pz_tipo13 integer NOT NULL DEFAULT 0,
  pz_op13 varchar(11) NOT NULL DEFAULT '',
  pz_val13 varchar(13) NOT NULL DEFAULT '',
  pz_column14 varchar(30) NOT NULL DEFAULT '',
  pz_descam14 varchar(40) NOT NULL DEFAULT '',
  pz_tipo14 integer NOT NULL DEFAULT 0,
  pz_op14 varchar(11) NOT NULL DEFAULT '',
  pz_val14 varchar(13) NOT NULL DEFAULT '',
  pz_column15 varchar(30) NOT NULL DEFAULT '',
  pz_descam15 varchar(40) NOT NULL DEFAULT '',
  pz_tipo15 integer NOT NULL DEFAULT 0,
  pz_op15 varchar(11) NOT NULL DEFAULT '',
  pz_val15 varchar(13) NOT NULL DEFAULT '',
  pz_columns1 varchar(30) NOT NULL DEFAULT '',
  pz_descams1 varchar(40) NOT NULL DEFAULT '',
  pz_tipos1 integer NOT NULL DEFAULT 0,
  pz_ops1 varchar(11) NOT NULL DEFAULT '',
  pz_vals1 varchar(13) NOT NULL DEFAULT '',
  pz_columns2 varchar(30) NOT NULL DEFAULT '',
  pz_descams2 varchar(40) NOT NULL DEFAULT '',
  pz_tipos2 integer NOT NULL DEFAULT 0,
  pz_ops2 varchar(11) NOT NULL DEFAULT '',
  pz_vals2 varchar(13) NOT NULL DEFAULT '',
  pz_columns3 varchar(30) NOT NULL DEFAULT '',
  pz_descams3 varchar(40) NOT NULL DEFAULT '',
  pz_tipos3 integer NOT NULL DEFAULT 0,
  pz_ops3 varchar(11) NOT NULL DEFAULT '',
  pz_vals3 varchar(13) NOT NULL DEFAULT '',
  pz_columns4 varchar(30) NOT NULL DEFAULT '',
  pz_descams4 varchar(40) NOT NULL DEFAULT '',
  pz_tipos4 integer NOT NULL DEFAULT 0,
  pz_ops4 varchar(11) NOT NULL DEFAULT '',
  pz_vals4 varchar(13) NOT NULL DEFAULT '',
  pz_columns5 varchar(30) NOT NULL DEFAULT '',
  pz_descams5 varchar(40) NOT NULL DEFAULT '',
  pz_tipos5 integer NOT NULL DEFAULT 0,
  pz_ops5 varchar(11) NOT NULL DEFAULT '',
  pz_vals5 varchar(13) NOT NULL DEFAULT '',
  PRIMARY KEY (codditt, pz_codform)
);

COMMENT ON COLUMN parstag.codditt IS 'Codice ditta';
COMMENT ON COLUMN parstag.pz_codform IS 'Codice formato di stampa';
COMMENT ON COLUMN parstag.pz_nomrpt IS 'Nome file report';
COMMENT ON COLUMN parstag.pz_titstam IS 'Titolo della stampa';
COMMENT ON COLUMN parstag.pz_sqlsql IS 'Stringa SQL';
COMMENT ON COLUMN parstag.pz_maintab IS 'Tabella principale per codice ditta';
COMMENT ON COLUMN parstag.pz_xlsfile IS 'File Excel';
COMMENT ON COLUMN parstag.pz_xlsfoglio IS 'Foglio di lavoro Excel';
COMMENT ON COLUMN parstag.pz_stroprel IS 'Composizione relazionale filtri';
COMMENT ON COLUMN parstag.pz_stroprel2 IS 'Composizione relazionale filtri subquery';
COMMENT ON COLUMN parstag.pz_column1 IS 'Colonna filtro 1';
COMMENT ON COLUMN parstag.pz_descam1 IS 'Descrizione filtro 1';
COMMENT ON COLUMN parstag.pz_tipo1 IS 'Tipo filtro 1';
COMMENT ON COLUMN parstag.pz_op1 IS 'Operatore filtro 1';
COMMENT ON COLUMN parstag.pz_val1 IS 'Valore filtro 1';
COMMENT ON COLUMN parstag.pz_column2 IS 'Colonna filtro 2';
COMMENT ON COLUMN parstag.pz_descam2 IS 'Descrizione filtro 2';
COMMENT ON COLUMN parstag.pz_tipo2 IS 'Tipo filtro 2';
COMMENT ON COLUMN parstag.pz_op2 IS 'Operatore filtro 2';
COMMENT ON COLUMN parstag.pz_val2 IS 'Valore filtro 2';
COMMENT ON COLUMN parstag.pz_column3 IS 'Colonna filtro 3';
COMMENT ON COLUMN parstag.pz_descam3 IS 'Descrizione filtro 3';
COMMENT ON COLUMN parstag.pz_tipo3 IS 'Tipo filtro 3';
COMMENT ON COLUMN parstag.pz_op3 IS 'Operatore filtro 3';
COMMENT ON COLUMN parstag.pz_val3 IS 'Valore filtro 3';
COMMENT ON COLUMN parstag.pz_column4 IS 'Colonna filtro 4';
COMMENT ON COLUMN parstag.pz_descam4 IS 'Descrizione filtro 4';
COMMENT ON COLUMN parstag.pz_tipo4 IS 'Tipo filtro 4';
COMMENT ON COLUMN parstag.pz_op4 IS 'Operatore filtro 4';
COMMENT ON COLUMN parstag.pz_val4 IS 'Valore filtro 4';
COMMENT ON COLUMN parstag.pz_column5 IS 'Colonna filtro 5';
COMMENT ON COLUMN parstag.pz_descam5 IS 'Descrizione filtro 5';
COMMENT ON COLUMN parstag.pz_tipo5 IS 'Tipo filtro 5';
COMMENT ON COLUMN parstag.pz_op5 IS 'Operatore filtro 5';
COMMENT ON COLUMN parstag.pz_val5 IS 'Valore filtro 5';
COMMENT ON COLUMN parstag.pz_column6 IS 'Colonna filtro 6';
COMMENT ON COLUMN parstag.pz_descam6 IS 'Descrizione filtro 6';
COMMENT ON COLUMN parstag.pz_tipo6 IS 'Tipo filtro 6';
COMMENT ON COLUMN parstag.pz_op6 IS 'Operatore filtro 6';
COMMENT ON COLUMN parstag.pz_val6 IS 'Valore filtro 6';
COMMENT ON COLUMN parstag.pz_column7 IS 'Colonna filtro 7';
COMMENT ON COLUMN parstag.pz_descam7 IS 'Descrizione filtro 7';
COMMENT ON COLUMN parstag.pz_tipo7 IS 'Tipo filtro 7';
COMMENT ON COLUMN parstag.pz_op7 IS 'Operatore filtro 7';
COMMENT ON COLUMN parstag.pz_val7 IS 'Valore filtro 7';
COMMENT ON COLUMN parstag.pz_column8 IS 'Colonna filtro 8';
COMMENT ON COLUMN parstag.pz_descam8 IS 'Descrizione filtro 8';
COMMENT ON COLUMN parstag.pz_tipo8 IS 'Tipo filtro 8';
COMMENT ON COLUMN parstag.pz_op8 IS 'Operatore filtro 8';
COMMENT ON COLUMN parstag.pz_val8 IS 'Valore filtro 8';
COMMENT ON COLUMN parstag.pz_column9 IS 'Colonna filtro 9';
COMMENT ON COLUMN parstag.pz_descam9 IS 'Descrizione filtro 9';
COMMENT ON COLUMN parstag.pz_tipo9 IS 'Tipo filtro 9';
COMMENT ON COLUMN parstag.pz_op9 IS 'Operatore filtro 9';
COMMENT ON COLUMN parstag.pz_val9 IS 'Valore filtro 9';
COMMENT ON COLUMN parstag.pz_column10 IS 'Colonna filtro 10';
COMMENT ON COLUMN parstag.pz_descam10 IS 'Descrizione filtro 10';
COMMENT ON COLUMN parstag.pz_tipo10 IS 'Tipo filtro 10';
COMMENT ON COLUMN parstag.pz_op10 IS 'Operatore filtro 10';
COMMENT ON COLUMN parstag.pz_val10 IS 'Valore filtro 10';
COMMENT ON COLUMN parstag.pz_column11 IS 'Colonna filtro 11';
COMMENT ON COLUMN parstag.pz_descam11 IS 'Descrizione filtro 11';
COMMENT ON COLUMN parstag.pz_tipo11 IS 'Tipo filtro 11';
COMMENT ON COLUMN parstag.pz_op11 IS 'Operatore filtro 11';
COMMENT ON COLUMN parstag.pz_val11 IS 'Valore filtro 11';
COMMENT ON COLUMN parstag.pz_column12 IS 'Colonna filtro 12';
COMMENT ON COLUMN parstag.pz_descam12 IS 'Descrizione filtro 12';
COMMENT ON COLUMN parstag.pz_tipo12 IS 'Tipo filtro 12';
COMMENT ON COLUMN parstag.pz_op12 IS 'Operatore filtro 12';
COMMENT ON COLUMN parstag.pz_val12 IS 'Valore filtro 12';
COMMENT ON COLUMN parstag.pz_column13 IS 'Colonna filtro 13';
COMMENT ON COLUMN parstag.pz_descam13 IS 'Descrizione filtro 13';
COMMENT ON COLUMN parstag.pz_tipo13 IS 'Tipo filtro 13';
COMMENT ON COLUMN parstag.pz_op13 IS 'Operatore filtro 13';
COMMENT ON COLUMN parstag.pz_val13 IS 'Valore filtro 13';
COMMENT ON COLUMN parstag.pz_column14 IS 'Colonna filtro 14';
COMMENT ON COLUMN parstag.pz_descam14 IS 'Descrizione filtro 14';
COMMENT ON COLUMN parstag.pz_tipo14 IS 'Tipo filtro 14';
COMMENT ON COLUMN parstag.pz_op14 IS 'Operatore filtro 14';
COMMENT ON COLUMN parstag.pz_val14 IS 'Valore filtro 14';
COMMENT ON COLUMN parstag.pz_column15 IS 'Colonna filtro 15';
COMMENT ON COLUMN parstag.pz_descam15 IS 'Descrizione filtro 15';
COMMENT ON COLUMN parstag.pz_tipo15 IS 'Tipo filtro 15';
COMMENT ON COLUMN parstag.pz_op15 IS 'Operatore filtro 15';
COMMENT ON COLUMN parstag.pz_val15 IS 'Valore filtro 15';
COMMENT ON COLUMN parstag.pz_columns1 IS 'Colonna filtro subquery 1';
COMMENT ON COLUMN parstag.pz_descams1 IS 'Descrizione filtro subquery 1';
COMMENT ON COLUMN parstag.pz_tipos1 IS 'Tipo filtro subquery 1';
COMMENT ON COLUMN parstag.pz_ops1 IS 'Operatore filtro subquery 1';
COMMENT ON COLUMN parstag.pz_vals1 IS 'Valore filtro subquery 1';
COMMENT ON COLUMN parstag.pz_columns2 IS 'Colonna filtro subquery 2';
COMMENT ON COLUMN parstag.pz_descams2 IS 'Descrizione filtro subquery 2';
COMMENT ON COLUMN parstag.pz_tipos2 IS 'Tipo filtro subquery 2';
COMMENT ON COLUMN parstag.pz_ops2 IS 'Operatore filtro subquery 2';
COMMENT ON COLUMN parstag.pz_vals2 IS 'Valore filtro subquery 2';
COMMENT ON COLUMN parstag.pz_columns3 IS 'Colonna filtro subquery 3';
COMMENT ON COLUMN parstag.pz_descams3 IS 'Descrizione filtro subquery 3';
COMMENT ON COLUMN parstag.pz_tipos3 IS 'Tipo filtro subquery 3';
COMMENT ON COLUMN parstag.pz_ops3 IS 'Operatore filtro subquery 3';
COMMENT ON COLUMN parstag.pz_vals3 IS 'Valore filtro subquery 3';
COMMENT ON COLUMN parstag.pz_columns4 IS 'Colonna filtro subquery 4';
COMMENT ON COLUMN parstag.pz_descams4 IS 'Descrizione filtro subquery 4';
COMMENT ON COLUMN parstag.pz_tipos4 IS 'Tipo filtro subquery 4';
COMMENT ON COLUMN parstag.pz_ops4 IS 'Operatore filtro subquery 4';
COMMENT ON COLUMN parstag.pz_vals4 IS 'Valore filtro subquery 4';
COMMENT ON COLUMN parstag.pz_columns5 IS 'Colonna filtro subquery 5';
COMMENT ON COLUMN parstag.pz_descams5 IS 'Descrizione filtro subquery 5';
COMMENT ON COLUMN parstag.pz_tipos5 IS 'Tipo filtro subquery 5';
COMMENT ON COLUMN parstag.pz_ops5 IS 'Operatore filtro subquery 5';
COMMENT ON COLUMN parstag.pz_vals5 IS 'Valore filtro subquery 5';

CREATE TABLE parstacc (
  codditt varchar(12) NOT NULL,
  pz_codform integer NOT NULL,
  pa_opnome varchar(40) NOT NULL,
  PRIMARY KEY (codditt, pz_codform, pa_opnome)
);
