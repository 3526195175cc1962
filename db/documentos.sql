CREATE DATABASE IF NOT EXISTS documentos;
USE documentos;
CREATE TABLE IF NOT EXISTS documentos (folio VARCHAR(20) PRIMARY KEY, fecha DATE NOT NULL,
 area TEXT NOT NULL, tipo TEXT NOT NULL, estatus TEXT NOT NULL,
 nombre TEXT NOT NULL, asunto TEXT NOT NULL, remitente TEXT NOT NULL);
INSERT IGNORE INTO documentos VALUES
 ('C-001', '2026-01-10', 'Jurídico', 'Contrato', 'Vigente', 'Renta', 'Local', 'Sur'),
 ('F-100', '2026-03-05', 'Contabilidad', 'Factura', 'Archivado', 'Papel', 'Hojas', 'Norte');
GRANT SELECT ON documentos.* TO documentos@localhost IDENTIFIED BY 'documentos';
