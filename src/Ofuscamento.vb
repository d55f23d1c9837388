''' <summary>
''' The class body holds no members, only the classification header below. Its Cod_Classificacao
''' follows the L/B Control_Layout notation spelled out in Classificacao, and the header sits inside
''' the class rather than before it as elsewhere.
''' </summary>
Public Class Ofuscamento
'<Vers_Codigo>
'<Classificacao>Notação Codigo: [A-Z][LABDW]-[00000][OBJNOME][VERSAO].[SUBVERSAO] - Legenda: Classificação do Código [L]-Control_Layout [B]-Class, Conjunto_de_Codigos: [000] , Codigo: [000] , Nome da Classe [CTP][NOME...] , Versao [V.0] , Desenvolvedor[Dev.0]</Classificacao>
'<Cod_Classificacao>LB000000ClassOfuscamentoV1.0.0</Cod_Classificacao> 
'</Vers_Codigo>
'<Detalhes_Classificacao>
'<Super>999990-VISUAL</Super>
'<Master>000000-Campo Pesquisa Produto</Master>
'<Familia>000000-Layout</Familia>
'</Detalhes_Classificacao>
' Grupos_de_Codigos: [0][Validação dos parametros] , [1][Manipulação Codigo , [3][Conexao com DB] , [4] [Monitoramento] , [9]Classe de correção de bugs nao documentados 
'<Especificação>
'<Id_Solicitacao_Gerencia></Id_Solicitacao_Gerencia>
'<Id_Melhoria_Gerencia></Id_Melhoria_Gerencia>
'<Tag_Programador></Tag_Programador>
'<Tag_Testador></Tag_Testador>
'<Area_de_Codificação>S9_Recursos.Ofuscamento</Area_de_Codificação>
'<Nome_Função>Responsavel por ofuscar e desofuscar valor</Nome_Função>
'<Diretorio>/</Diretorio>
'<Nome_Modulo_ou_Documento>Ofuscamento.vb</Nome_Modulo_ou_Documento>
'</Especificação>
'<DataHora_de_Criacao>27/5/2017 15:42h</DataHora_de_Criacao>
'</Vers_Codigo>
End Class
