<?xml version="1.0" encoding="UTF-8"?>
<!-- Minimal FatturaPA (v1.2, FPR12/FPA12) to HTML view. Root matched by local-name(),
     so any prefix (p:, a:, none) works; child elements are unqualified. -->
<xsl:stylesheet version="1.0" xmlns:xsl="http://www.w3.org/1999/XSL/Transform">
  <xsl:output method="html" encoding="UTF-8" indent="yes"/>

  <xsl:template match="/">
    <html>
      <head>
        <title>Fattura elettronica</title>
        <style type="text/css">
          body { font-family: Arial, Helvetica, sans-serif; font-size: 11px; margin: 20px; }
          h1 { font-size: 16px; } h2 { font-size: 13px; margin-top: 18px; }
          table { border-collapse: collapse; width: 100%; margin-top: 6px; }
          th, td { border: 1px solid #999; padding: 3px 5px; vertical-align: top; font-size: 11px; }
          th { background: #e6e6e6; text-align: left; }
          td.n { text-align: right; }
          .parti td { width: 50%; border: none; padding: 0 10px 0 0; }
          .totale { font-size: 13px; font-weight: bold; text-align: right; margin-top: 8px; }
          .body { page-break-before: auto; border-top: 2px solid #333; margin-top: 16px; }
        </style>
      </head>
      <body>
        <xsl:apply-templates select="/*[local-name()='FatturaElettronica']"/>
      </body>
    </html>
  </xsl:template>

  <xsl:template match="*[local-name()='FatturaElettronica']">
    <xsl:variable name="h" select="FatturaElettronicaHeader"/>
    <h1>Fattura elettronica<xsl:if test="@versione"> (versione <xsl:value-of select="@versione"/>)</xsl:if></h1>
    <xsl:if test="$h/DatiTrasmissione/CodiceDestinatario">
      <div>Codice destinatario: <xsl:value-of select="$h/DatiTrasmissione/CodiceDestinatario"/>
        <xsl:if test="$h/DatiTrasmissione/PECDestinatario"> - PEC: <xsl:value-of select="$h/DatiTrasmissione/PECDestinatario"/></xsl:if>
      </div>
    </xsl:if>
    <table class="parti">
      <tr>
        <td><h2>Cedente / Prestatore</h2><xsl:apply-templates select="$h/CedentePrestatore"/></td>
        <td><h2>Cessionario / Committente</h2><xsl:apply-templates select="$h/CessionarioCommittente"/></td>
      </tr>
    </table>
    <xsl:apply-templates select="FatturaElettronicaBody"/>
  </xsl:template>

  <!-- Supplier and customer share the same layout -->
  <xsl:template match="CedentePrestatore | CessionarioCommittente">
    <xsl:variable name="a" select="DatiAnagrafici"/>
    <div><b>
      <xsl:choose>
        <xsl:when test="$a/Anagrafica/Denominazione"><xsl:value-of select="$a/Anagrafica/Denominazione"/></xsl:when>
        <xsl:otherwise><xsl:value-of select="concat($a/Anagrafica/Nome, ' ', $a/Anagrafica/Cognome)"/></xsl:otherwise>
      </xsl:choose>
    </b></div>
    <xsl:if test="$a/IdFiscaleIVA">
      <div>Partita IVA: <xsl:value-of select="concat($a/IdFiscaleIVA/IdPaese, $a/IdFiscaleIVA/IdCodice)"/></div>
    </xsl:if>
    <xsl:if test="$a/CodiceFiscale">
      <div>Codice fiscale: <xsl:value-of select="$a/CodiceFiscale"/></div>
    </xsl:if>
    <xsl:for-each select="Sede">
      <div><xsl:value-of select="Indirizzo"/><xsl:if test="NumeroCivico"><xsl:value-of select="concat(' ', NumeroCivico)"/></xsl:if></div>
      <div>
        <xsl:value-of select="concat(CAP, ' ', Comune)"/>
        <xsl:if test="Provincia"> (<xsl:value-of select="Provincia"/>)</xsl:if>
        <xsl:value-of select="concat(' - ', Nazione)"/>
      </div>
    </xsl:for-each>
  </xsl:template>

  <!-- One section per body (lotti di fatture) -->
  <xsl:template match="FatturaElettronicaBody">
    <xsl:variable name="d" select="DatiGenerali/DatiGeneraliDocumento"/>
    <div class="body">
      <h2>
        <xsl:value-of select="$d/TipoDocumento"/>
        <xsl:choose>
          <xsl:when test="$d/TipoDocumento='TD01'"> - Fattura</xsl:when>
          <xsl:when test="$d/TipoDocumento='TD02'"> - Acconto/anticipo su fattura</xsl:when>
          <xsl:when test="$d/TipoDocumento='TD04'"> - Nota di credito</xsl:when>
          <xsl:when test="$d/TipoDocumento='TD05'"> - Nota di debito</xsl:when>
          <xsl:when test="$d/TipoDocumento='TD06'"> - Parcella</xsl:when>
          <xsl:when test="$d/TipoDocumento='TD24'"> - Fattura differita</xsl:when>
        </xsl:choose>
        n. <xsl:value-of select="$d/Numero"/> del <xsl:value-of select="$d/Data"/>
        <xsl:if test="$d/Divisa"> (<xsl:value-of select="$d/Divisa"/>)</xsl:if>
      </h2>
      <xsl:for-each select="$d/Causale"><div><xsl:value-of select="."/></div></xsl:for-each>

      <table>
        <tr><th>Descrizione</th><th>Quantità</th><th>Prezzo unitario</th><th>IVA %</th><th>Prezzo totale</th></tr>
        <xsl:for-each select="DatiBeniServizi/DettaglioLinee">
          <tr>
            <td><xsl:value-of select="Descrizione"/></td>
            <td class="n"><xsl:value-of select="Quantita"/><xsl:if test="UnitaMisura"><xsl:value-of select="concat(' ', UnitaMisura)"/></xsl:if></td>
            <td class="n"><xsl:value-of select="PrezzoUnitario"/></td>
            <td class="n"><xsl:value-of select="AliquotaIVA"/><xsl:if test="Natura"><xsl:value-of select="concat(' ', Natura)"/></xsl:if></td>
            <td class="n"><xsl:value-of select="PrezzoTotale"/></td>
          </tr>
        </xsl:for-each>
      </table>

      <h2>Riepilogo IVA</h2>
      <table>
        <tr><th>Aliquota IVA %</th><th>Natura</th><th>Imponibile</th><th>Imposta</th><th>Esigibilità</th></tr>
        <xsl:for-each select="DatiBeniServizi/DatiRiepilogo">
          <tr>
            <td class="n"><xsl:value-of select="AliquotaIVA"/></td>
            <td><xsl:value-of select="Natura"/></td>
            <td class="n"><xsl:value-of select="ImponibileImporto"/></td>
            <td class="n"><xsl:value-of select="Imposta"/></td>
            <td>
              <xsl:choose>
                <xsl:when test="EsigibilitaIVA='I'">I - immediata</xsl:when>
                <xsl:when test="EsigibilitaIVA='D'">D - differita</xsl:when>
                <xsl:when test="EsigibilitaIVA='S'">S - scissione dei pagamenti</xsl:when>
                <xsl:otherwise><xsl:value-of select="EsigibilitaIVA"/></xsl:otherwise>
              </xsl:choose>
            </td>
          </tr>
        </xsl:for-each>
      </table>

      <div class="totale">Totale documento: <xsl:value-of select="$d/ImportoTotaleDocumento"/>
        <xsl:value-of select="concat(' ', $d/Divisa)"/></div>
    </div>
  </xsl:template>
</xsl:stylesheet>
