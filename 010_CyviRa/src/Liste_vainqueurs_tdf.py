# Lists the editions of the page "Palmarès du Tour de France" (a table of Année, Vainqueur, Deuxième,
# Troisième under a header row) and writes them to vainqueurs_tdf.json as
# [{"annee", "vainqueur", "deuxieme", "troisieme"}, ...].
# The page is read from the address in the setting VAINQUEURS_URL (a URL or a file), by default the
# file vainqueurs_tdf.html of the current folder.
import json
import os
import urllib.request
from html.parser import HTMLParser


class TableauVainqueurs(HTMLParser):
    def __init__(self):
        super().__init__()
        self.lignes, self.cellule = [], None

    def handle_starttag(self, tag, attrs):
        if tag == "tr":
            self.lignes.append([])
        elif tag in ("td", "th") and self.lignes:
            self.cellule = ""

    def handle_endtag(self, tag):
        if tag in ("td", "th") and self.cellule is not None:
            self.lignes[-1].append(self.cellule.strip())
            self.cellule = None

    def handle_data(self, data):
        if self.cellule is not None:
            self.cellule += data


adresse = os.environ.get("VAINQUEURS_URL", "vainqueurs_tdf.html")
if "://" in adresse:
    with urllib.request.urlopen(adresse) as reponse:
        page = reponse.read().decode("utf-8")
else:
    with open(adresse, encoding="utf-8") as fichier:
        page = fichier.read()

tableau = TableauVainqueurs()
tableau.feed(page)
vainqueurs = [{"annee": int(l[0]), "vainqueur": l[1], "deuxieme": l[2], "troisieme": l[3]} for l in tableau.lignes[1:] if len(l) >= 4]
with open("vainqueurs_tdf.json", "w", encoding="utf-8") as fichier:
    json.dump(vainqueurs, fichier, ensure_ascii=False, indent=2)
