#!/usr/bin/env bash
# Gives this machine the printer the program prints on. The program sets PrinterSettings'
# PrinterName to the printer of a document series (Empresas_Resoluciones.impresora, Bancos_Cuentas
# .impresora) and reads its paper sizes; under Mono that needs a CUPS printer with a PPD (with
# none, setting the name throws). This installs CUPS if missing, starts it, and adds the printer
# GARSAZA, which discards what it is sent. Run as root.
set -euo pipefail
name=GARSAZA

if ! command -v cupsd >/dev/null 2>&1 || ! command -v lpadmin >/dev/null 2>&1; then
  export DEBIAN_FRONTEND=noninteractive
  apt-get update -q
  apt-get install -y -q --no-install-recommends cups-daemon cups-client
fi

running() { lpstat -r 2>/dev/null | grep -q "scheduler is running"; }
running || cupsd
for _ in $(seq 1 30); do
  running && break
  sleep 0.5
done

if ! lpstat -p "$name" >/dev/null 2>&1; then
  ppd=$(mktemp --suffix=.ppd)
  cat >"$ppd" <<'PPD'
*PPD-Adobe: "4.3"
*FormatVersion: "4.3"
*FileVersion: "1.0"
*LanguageVersion: English
*LanguageEncoding: ISOLatin1
*PCFileName: "GARSAZA.PPD"
*Manufacturer: "Generic"
*Product: "(Generic)"
*ModelName: "Generic printer"
*ShortNickName: "Generic printer"
*NickName: "Generic printer"
*PSVersion: "(3010.000) 0"
*LanguageLevel: "3"
*ColorDevice: False
*DefaultColorSpace: Gray
*FileSystem: False
*Throughput: "1"
*LandscapeOrientation: Plus90
*TTRasterizer: Type42
*OpenUI *PageSize/Page Size: PickOne
*DefaultPageSize: Letter
*PageSize Letter/Letter: "<</PageSize[612 792]>>setpagedevice"
*PageSize Legal/Legal: "<</PageSize[612 1008]>>setpagedevice"
*PageSize A4/A4: "<</PageSize[595 842]>>setpagedevice"
*CloseUI: *PageSize
*OpenUI *PageRegion: PickOne
*DefaultPageRegion: Letter
*PageRegion Letter/Letter: "<</PageSize[612 792]>>setpagedevice"
*PageRegion Legal/Legal: "<</PageSize[612 1008]>>setpagedevice"
*PageRegion A4/A4: "<</PageSize[595 842]>>setpagedevice"
*CloseUI: *PageRegion
*DefaultImageableArea: Letter
*ImageableArea Letter/Letter: "0 0 612 792"
*ImageableArea Legal/Legal: "0 0 612 1008"
*ImageableArea A4/A4: "0 0 595 842"
*DefaultPaperDimension: Letter
*PaperDimension Letter/Letter: "612 792"
*PaperDimension Legal/Legal: "612 1008"
*PaperDimension A4/A4: "595 842"
PPD
  lpadmin -p "$name" -E -v file:/dev/null -P "$ppd" 2>/dev/null
  rm -f "$ppd"
fi
echo "printer $name ready"
