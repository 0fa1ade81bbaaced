# Starts the stand-ins that the program and its tests need on this machine. Source it
# (". stubs/services.sh") so that DISPLAY stays set:
# - an Xvfb display when none is set;
# - CUPS with the PDF printer of printer-driver-cups-pdf, for the print dialog and preview;
# - Debian's pyftpdlib as the FTP server on 127.0.0.1:2121, keeping the uploads in $FTP_ROOT.
export DISPLAY=${DISPLAY:-:99}
export FTP_ROOT=${FTP_ROOT:-/tmp/christmaslist-ftp}
if [ ! -e "/tmp/.X${DISPLAY#:}-lock" ]; then
    Xvfb "$DISPLAY" -screen 0 1280x1024x24 >/dev/null 2>&1 &
fi
pgrep -x cupsd >/dev/null || cupsd
until lpstat -r >/dev/null 2>&1; do sleep 0.2; done
lpstat -p PDF >/dev/null 2>&1 || lpadmin -p PDF -E -v cups-pdf:/ -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd
lpadmin -d PDF
mkdir -p "$FTP_ROOT"
if ! pgrep -f "pyftpdlib -i 127.0.0.1 -p 2121" >/dev/null; then
    /usr/bin/python3 -m pyftpdlib -i 127.0.0.1 -p 2121 -w -u listuser -P '<ftp-password>' -d "$FTP_ROOT" >/dev/null 2>&1 &
fi
until (exec 3<>/dev/tcp/127.0.0.1/2121) 2>/dev/null; do sleep 0.2; done
until [ -e "/tmp/.X${DISPLAY#:}-lock" ]; do sleep 0.2; done
