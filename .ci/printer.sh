#!/usr/bin/env bash
# Makes a PDF printer queue (CUPS with cups-pdf) the default, so that Mono's printing and print preview have a
# printer here. PDFs land in ~/PDF (cups-pdf's default folder). Idempotent.
set -eu
pgrep -x cupsd >/dev/null || cupsd
for _ in $(seq 1 20); do lpstat -r 2>/dev/null | grep -q "is running" && break; sleep 0.5; done
lpstat -p PDF >/dev/null 2>&1 || lpadmin -p PDF -E -v cups-pdf:/ -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd
lpadmin -d PDF
