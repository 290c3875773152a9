-- Empresa.mdb beside the program: one row per company, each naming its own database.
CREATE TABLE empresa (Código INTEGER PRIMARY KEY, empresa TEXT COLLATE NOCASE, Fantasia TEXT COLLATE NOCASE,
  NomeDaEmpresa TEXT COLLATE NOCASE, NomeFantasia TEXT COLLATE NOCASE, j TEXT COLLATE NOCASE, Regime TEXT,
  TipoBcoDados TEXT COLLATE NOCASE, TipoDataSQL TEXT, BancoDeDados TEXT, Usuario TEXT, Senha TEXT, NomeDoBanco TEXT,
  Servidor TEXT, Endereço TEXT, Numero TEXT, Bairro TEXT, Cidade TEXT, Estado TEXT, Cep TEXT, Fone TEXT, EndEntrega TEXT);
