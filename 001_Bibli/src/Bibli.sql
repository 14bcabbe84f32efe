create table cadastro_leitor (
    codLeitor integer primary key autoincrement,
    nomeLeitor text, enderecoLeitor text, numeroLeitor integer, BairroLeitor text, cepLeitor integer,
    cidadeLeitor text, estadoLeitor text, rgLeitor integer, telefoneLeitor integer, obsLeitor text
) strict;
create table cadastro_livro (
    codLivro integer primary key autoincrement,
    tituloLivro text, autorLivro text, generoLivro text, volumeLivro integer, exemplarLivro integer
) strict;
create table cadastro_usuario (
    codUsuario integer primary key autoincrement,
    nomeUsuario text, funcaoUsuario text, loginUsuario text, senhaUsuario text, rgUsuario integer
) strict;
