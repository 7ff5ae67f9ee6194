<?xml version="1.0" encoding="utf-8"?>
<!-- Print preview of a JMP 2.0 document: each filled element with its value, labelled by its element name. -->
<xsl:stylesheet version="1.0" xmlns:xsl="http://www.w3.org/1999/XSL/Transform">
  <xsl:output method="html" encoding="utf-8"/>
  <xsl:template match="/">
    <html>
      <head><title>JMP2.0 メタデータ</title></head>
      <body>
        <h1>JMP2.0 メタデータ</h1>
        <xsl:apply-templates select="*"/>
      </body>
    </html>
  </xsl:template>
  <xsl:template match="*">
    <div style="margin-left:1.5em">
      <xsl:choose>
        <xsl:when test="*">
          <b><xsl:value-of select="local-name()"/></b>
          <xsl:apply-templates select="*"/>
        </xsl:when>
        <xsl:otherwise>
          <xsl:value-of select="local-name()"/>: <xsl:value-of select="."/>
        </xsl:otherwise>
      </xsl:choose>
    </div>
  </xsl:template>
</xsl:stylesheet>
