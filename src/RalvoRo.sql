-- The database RalvoRo opens beside its executable (RalvoRo.exe -> ralvoro.mdb), in the SQLite form
-- that the Jet stand-in (stubs/OleDb) reads: Game and Configuracao as the program reads and writes
-- them (Login creates Usuario itself). Text compares without regard to case, as in Jet.
create table Game (
  [CodGame] integer primary key autoincrement,
  [TipoItem] varchar(100) collate nocase,
  [Plataforma] varchar(100) collate nocase,
  [Titulo] varchar(255) collate nocase,
  [Descricao] memo collate nocase,
  [Data] varchar(10) collate nocase,
  [Caixa] varchar(1) collate nocase,
  [Manual] varchar(1) collate nocase,
  [Original] varchar(1) collate nocase,
  [Local] varchar(100) collate nocase,
  [Local2] varchar(100) collate nocase,
  [Local3] varchar(100) collate nocase,
  [Foto] image,
  [valor] money,
  [CodUser] varchar(100) collate nocase,
  [ValorPago] money default 0,
  [Regiao] varchar(1) collate nocase,
  [Avaliacao] varchar(1) collate nocase,
  [Cartucho] varchar(1) collate nocase,
  [Duster] varchar(1) collate nocase,
  [Protetores] varchar(1) collate nocase,
  [CD] varchar(1) collate nocase,
  [Berco] varchar(1) collate nocase,
  [Panfleto] varchar(1) collate nocase,
  [Poster] varchar(1) collate nocase,
  [NF] varchar(1) collate nocase,
  [Lacrado] varchar(1) collate nocase,
  [Raridade] varchar(100) collate nocase
);
create table Configuracao (
  [Id] integer primary key,
  [NomeWelletix] varchar(100) collate nocase,
  [Login] varchar(1) collate nocase,
  [Senha] varchar(1) collate nocase,
  [Moeda] varchar(50) collate nocase,
  [Idioma] varchar(50) collate nocase,
  [IdApp] varchar(50) collate nocase,
  [idServer] varchar(20) collate nocase,
  [Atualizacao] varchar(1) collate nocase,
  [Nome] varchar(100) collate nocase,
  [Email] varchar(100) collate nocase,
  [Mensagem] memo collate nocase,
  [Referencia] varchar(100) collate nocase
);
