#!/bin/sh
# Stand-in for the exercise games Nivel1.exe ... Nivel6.exe (3D haptic exercises that can't be
# had here). The six names are links to this script, which takes N from the name it runs under.
# It lets SILAPH3D_NIVEL_SEGUNDOS seconds pass (2 by default), measures the time that took and
# leaves the result in the working folder as a game does: tiempo.txt (first line: the seconds)
# before ejercicio.txt ("ejercicio N"), each written whole and then moved into place.
n=$(basename "$0" .exe)
n=${n#Nivel}
inicio=$(date +%s.%N)
sleep "${SILAPH3D_NIVEL_SEGUNDOS:-2}"
fin=$(date +%s.%N)
awk -v a="$inicio" -v b="$fin" 'BEGIN { printf "%.2f\n", b - a }' > tiempo.tmp
mv tiempo.tmp tiempo.txt
echo "ejercicio $n" > ejercicio.tmp
mv ejercicio.tmp ejercicio.txt
