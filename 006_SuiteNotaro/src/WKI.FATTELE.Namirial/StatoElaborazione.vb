Namespace Global.WKI.FATTELE.Namirial

	''' <summary>
	''' Stato di elaborazione di una fattura presso l'hub e lo SdI.
	''' </summary>
	Public Enum StatoElaborazione
		Nessuno
		ElaborataPreliminareDaConvalidare
		ElaborataConvalidazionePreliminareInCorso
		ErroreNormalizzazione
		MancataNormalizzazione
		ElaboratoConvalidaConErrori
		InvioDifferitoProblemaCertificato
		FatturaNonValida
		DuplicatoNelSistema
		SdIRicevuto
		SdIScartato
		SdIMancataConsegnaPA
		SdIConsegnatoPA
		SdITrasmessoPA
		SdIAccettata
		SdIRifiutataPA
		SdITerminePeriodoMancataConsegnaPA
		SdIDecorrenzaTerminiPA
		ErroreSistema
	End Enum

	''' <summary>
	''' Stato di conservazione di una fattura presso il sistema di conservazione dell'hub.
	''' </summary>
	Public Enum StatoConservazione
		Nessuno
		InConservazione
		Conservata
		ErroreConservazione
	End Enum

End Namespace
