#!/usr/bin/env bash
# Stand-in für den Drucker: CUPS mit dem Drucker "PDF" (cups-pdf) als Standarddrucker.
# Gedruckte Seiten landen als PDF in ~/PDF. Startet cupsd, wenn er nicht läuft, und legt den
# Drucker an, wenn er fehlt.
for i in $(seq 1 100); do
  lpstat -r 2>/dev/null | grep -q "is running" && break
  [ $((i % 10)) = 1 ] && { pgrep -x cupsd >/dev/null || /usr/sbin/cupsd; }
  sleep 0.2
done
lpstat -p PDF >/dev/null 2>&1 || lpadmin -p PDF -v cups-pdf:/ -E -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd 2>/dev/null
lpadmin -d PDF
