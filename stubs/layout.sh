#!/usr/bin/env bash
# Lays out the install folder the program names (c:\evrevo\...) as Mono finds it: files whose
# names hold the backslashes, in the working folder DIR. RESTAURANT goes into key.txt.
set -e
dir=$1; restaurant=${2:-000001}
src=$(cd "$(dirname "$0")/../src/install" && pwd)
mkdir -p "$dir" "$dir/c:\\Evrevo\\fotos_evrevo"
printf '%s' "$restaurant" > "$dir/c:\\evrevo\\key.txt"
cp "$src/logo.jpg" "$dir/c:\\evrevo\\logo.jpg"
cp "$src/som.wav" "$dir/c:\\evrevo\\som.wav"
for f in img_espera img_recusado img_preparo img_Transporte img_Finalizado; do
  cp "$src/$f.jpg" "$dir/c:\\Evrevo\\$f.jpg"
done
mkdir -p /somer
cp "$(dirname "$0")/atualiza.sh" /somer/atualiza.exe
chmod +x /somer/atualiza.exe
