#!/bin/sh
# Lays, in the current folder (the one the program starts from), what Uploder.vb's Windows paths
# reach under Mono with MONO_IOMAP=all: a folder literally named "C:\Program Files\Putty" for its
# Directory.Exists check, and for its Shell call both "C:/Program Files/PuTTY/pscp.exe" (where
# Shell looks the program up) and a file literally named "C:\Program Files\PuTTY\pscp.exe" (what
# it then starts). Both run Debian's real pscp (package putty-tools) with the uploader's arguments.
mkdir -p 'C:\Program Files\Putty' 'C:/Program Files/PuTTY'
printf '#!/bin/sh\nexec pscp "$@"\n' > 'C:\Program Files\PuTTY\pscp.exe'
chmod +x 'C:\Program Files\PuTTY\pscp.exe'
cp 'C:\Program Files\PuTTY\pscp.exe' 'C:/Program Files/PuTTY/pscp.exe'
