'<Log_Codigo>
'<Vers_Codigo>
'<Classificacao>Notação Codigo: [A-Z][LABDW]-[00000][OBJNOME][VERSAO].[SUBVERSAO] - Legenda: Classificação do Código [L]-Control_Layout [B]-Class, Conjunto_de_Codigos: [000] , Codigo: [000] , Nome da Classe [CTP][NOME...] , Versao [V.0] , Desenvolvedor[Dev.0]</Classificacao>
'<Cod_Classificacao>LB000000CTPPostItV1.0.0</Cod_Classificacao> 
'</Vers_Codigo>
'<Detalhes_Classificacao>
'<Super>999990-VISUAL</Super>
'<Master>000000-PostIT</Master>
'<Familia>000000-Layout</Familia>
'</Detalhes_Classificacao>
' Grupos_de_Codigos: [0][Validação dos parametros] , [1][Manipulação Codigo , [3][Conexao com DB] , [4] [Monitoramento] , [9]Classe de correção de bugs nao documentados 
'<Especificação>
'<Id_Solicitacao_Gerencia></Id_Solicitacao_Gerencia>
'<Id_Melhoria_Gerencia></Id_Melhoria_Gerencia>
'<Tag_Programador></Tag_Programador>
'<Tag_Testador></Tag_Testador>
'<Area_de_Codificação>S9_Recursos.PostIt_CTP</Area_de_Codificação>
'<Nome_Função>Janela menor para detalhar status do alvara</Nome_Função>
'<Diretorio>usercontrols</Diretorio>
'<Nome_Modulo_ou_Documento>PostIt_CTP.xaml.vb</Nome_Modulo_ou_Documento>
'</Especificação>
'<DataHora_de_Criacao>19/05/2017 23:58h</DataHora_de_Criacao>
'</Vers_Codigo>

Public Class PostIt_CTP

End Class
