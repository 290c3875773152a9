-- The IBPT tax table (catalog ImpostoIBPT of ConnectionStringImposto), columns as in IBPT's file.
CREATE TABLE ibpt (codigo TEXT COLLATE NOCASE, ex TEXT, tipo TEXT, descricao TEXT COLLATE NOCASE,
  nacionalfederal DECIMAL, importadosfederal DECIMAL, estadual DECIMAL, municipal DECIMAL,
  vigenciainicio DATETIME, vigenciafim DATETIME, chave TEXT, versao TEXT, fonte TEXT);
