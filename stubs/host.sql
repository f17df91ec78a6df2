-- STAND-IN data of the application around the sales settings window: the company registry, the
-- lookup tables the editors name by table number, and sample rows (company PROVA). Run by CLE__APP
-- after the program's own scripts when it creates a missing database.
CREATE TABLE tabanaz (codditt VARCHAR(12) NOT NULL PRIMARY KEY, tb_azcodpcon VARCHAR(3), tb_escomp INTEGER);
-- 86 causali contabili
CREATE TABLE tabcauc (codditt VARCHAR(12), codice INTEGER, descr VARCHAR(40));
-- 110 codici IVA
CREATE TABLE tabciva (codditt VARCHAR(12), codice INTEGER, descr VARCHAR(40));
-- 6 conti (tipo S) and 4 clienti (tipo C), each in a chart of accounts
CREATE TABLE anagra (codditt VARCHAR(12), codice INTEGER, descr VARCHAR(40), tipo CHAR(1), codpcon VARCHAR(3));
-- 283 tipi bolla/fattura
CREATE TABLE tabtpbf (codditt VARCHAR(12), codice INTEGER, descr VARCHAR(40));
-- 127 contropartite di testata bolla
CREATE TABLE tabcove (codditt VARCHAR(12), codice INTEGER, descr VARCHAR(40));
-- 128 contropartite
CREATE TABLE tabcont (codditt VARCHAR(12), codice INTEGER, descr VARCHAR(40));
-- 200 magazzini
CREATE TABLE tabmaga (codditt VARCHAR(12), codice INTEGER, descr VARCHAR(40));
-- 87 causali di magazzino e di trasporto
CREATE TABLE tabcaum (codditt VARCHAR(12), codice INTEGER, descr VARCHAR(40));
-- 193 listini
CREATE TABLE tablist (codditt VARCHAR(12), codice INTEGER, descr VARCHAR(40));

INSERT INTO tabanaz VALUES ('PROVA', 'P01', 2026), ('DEMO', 'P01', 2026);
INSERT INTO tabcauc VALUES ('PROVA', 1, 'Fattura emessa'), ('PROVA', 2, 'Fattura in sospensione'), ('PROVA', 3, 'Nota di accredito'),
  ('PROVA', 4, 'Incasso'), ('PROVA', 5, 'Corrispettivi'), ('PROVA', 6, 'Storno omaggi'), ('DEMO', 1, 'Fattura DEMO');
INSERT INTO tabciva VALUES ('PROVA', 15, 'Escluso art. 15'), ('PROVA', 22, 'Aliquota 22%'), ('PROVA', 10, 'Aliquota 10%');
INSERT INTO anagra VALUES ('PROVA', 1010001, 'Cassa', 'S', 'P01'), ('PROVA', 4010001, 'Abbuoni attivi', 'S', 'P01'),
  ('PROVA', 5010001, 'Abbuoni passivi', 'S', 'P01'), ('PROVA', 4020001, 'Ricavi spese incasso', 'S', 'P01'),
  ('PROVA', 1010002, 'Cassa altro piano', 'S', 'P02'), ('PROVA', 1001, 'Cliente privato', 'C', 'P01'),
  ('PROVA', 1002, 'Rossi Srl', 'C', 'P01');
INSERT INTO tabtpbf VALUES ('PROVA', 1, 'Fattura immediata'), ('PROVA', 2, 'Documento di trasporto'), ('PROVA', 3, 'Reso');
INSERT INTO tabcove VALUES ('PROVA', 1, 'Vendite merci'), ('PROVA', 2, 'Vendite servizi');
INSERT INTO tabcont VALUES ('PROVA', 1, 'Contropartita cassa'), ('PROVA', 2, 'Contropartita abbuoni');
INSERT INTO tabmaga VALUES ('PROVA', 1, 'Magazzino centrale'), ('PROVA', 2, 'Deposito');
INSERT INTO tabcaum VALUES ('PROVA', 1, 'Vendita'), ('PROVA', 2, 'Trasporto a mezzo vettore');
INSERT INTO tablist VALUES ('PROVA', 1, 'Listino base');

INSERT INTO tabpeve (codditt, tb_cauemft, tb_caunoac, tb_iva15, tb_ivainc2, tb_datfinivainc2, tb_concas, tb_conclpriv,
  tb_vtipobf, tb_vmagazz, tb_vcautra, tb_vacurad, tb_vscorpo, tb_vdatora, tb_contrcas, tb_tipobfrka)
  VALUES ('PROVA', 1, 3, 15, 22, '2011-09-17', 1010001, 1001, 1, 1, 2, 'V', 'S', 'N', 1, 1);
